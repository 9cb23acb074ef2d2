Imports System.Globalization
Imports MySql.Data.MySqlClient

Namespace App.Grids
    Public Class OptionsForm2

        Public Sub New()
            InitializeComponent()
        End Sub

        Private Sub OkButton_Click() Handles OkButton.Click
            Me.Hide()
        End Sub

        Private Sub ActionButton_Click() Handles ActionButton.Click
            If FirstRadio.Checked = True And FourthRadio.Checked = True Then
                App.Dialogs.MainForm.FilterBox.Text = "Scanner/Portable Collector"
            End If
            If FirstRadio.Checked = True And FifthRadio.Checked = True Then
                App.Dialogs.MainForm.FilterBox.Text = "Screen"
            End If
            Me.Hide()
        End Sub

    End Class
End Namespace

