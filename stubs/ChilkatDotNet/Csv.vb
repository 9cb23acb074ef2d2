' Stand-in for Chilkat's CSV component (Chilkat.Csv in ChilkatDotNet.dll), written from the
' program's callers: it loads a CSV file and gives its column names. The reading is handed on to
' CsvHelper.
Imports System.Globalization
Imports CsvHelper

Namespace Chilkat

    Public Class Csv
        Implements IDisposable

        Private _columnNames As String() = New String() {}
        Private _numColumns As Integer

        ''' <summary>Whether the file's first row holds the column names.</summary>
        Public Property HasColumnNames As Boolean

        Private _lastErrorText As String = ""

        Public ReadOnly Property LastErrorText As String
            Get
                Return _lastErrorText
            End Get
        End Property

        Public ReadOnly Property NumColumns As Integer
            Get
                Return _numColumns
            End Get
        End Property

        ''' <summary>Reads the file; False, with the reason in LastErrorText, if it can't.</summary>
        Public Function LoadFile(ByVal path As String) As Boolean
            Try
                Using reader As New System.IO.StreamReader(path),
                      parser As New CsvParser(reader, CultureInfo.InvariantCulture)
                    Dim first As String() = If(parser.Read(), parser.Record, New String() {})
                    _numColumns = first.Length
                    _columnNames = If(HasColumnNames, first, New String() {})
                End Using
                _lastErrorText = ""
                Return True
            Catch ex As Exception
                _lastErrorText = "LoadFile: " & ex.Message
                Return False
            End Try
        End Function

        ''' <summary>The name of column index (from 0); "" where the file has no such name.</summary>
        Public Function GetColumnName(ByVal index As Integer) As String
            If index < 0 OrElse index >= _columnNames.Length Then Return ""
            Return _columnNames(index)
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

End Namespace
