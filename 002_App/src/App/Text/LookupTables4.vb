' Holds two shared read-only lookup arrays for text handling, a fixed separator character set and
' a keyword table.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports System
Namespace App.Text
Partial Friend NotInheritable Class LookupTables4
''' <summary>
''' Eight fixed characters, indexed 0 through 7.
''' </summary>
Private Shared ReadOnly Separators() As Char = New Char(7) {ChrW(&HDE8), ChrW(&H2486), ChrW(&H231B), ChrW(&H46E), ChrW(&H6C), ChrW(&HCC5), ChrW(&H2CD7), ChrW(&H3055)}
''' <summary>
''' The upper bound of 826 gives 827 slots, each Nothing until assigned.
''' </summary>
Private Shared ReadOnly Keywords() As String = New String(826) {}
End Class
End Namespace
