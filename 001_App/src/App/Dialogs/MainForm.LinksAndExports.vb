' Runs the form's database load, help links and export actions. The load reads the login form's
' server, user and password fields and the year and store boxes, then fills ResultTable and
' refreshes the row count. Both export buttons check that ResultTable3 has rows, ask for a file
' name through ExportSaveDialog and show an options dialog. The export itself is deferred: when
' NameBox receives a matching value, PollTimer2 starts, and its first tick writes ResultTable3 to
' the file chosen in ExportSaveDialog.
Namespace App.Dialogs
    Partial Public NotInheritable Class MainForm
        Inherits Form

#Region "General Procedures"

        Private Sub LoadDataFromDatabase(ByVal sender As Object, ByVal e As EventArgs) Handles btnCarryOverDriverPay.Click
            Dim conn As New MySql.Data.MySqlClient.MySqlConnection
            Dim MyCommand As New MySql.Data.MySqlClient.MySqlCommand
            Dim MyDA As New MySql.Data.MySqlClient.MySqlDataAdapter

            ' Clearing first means a failed query leaves the table empty rather than holding the
            ' previous results.
            ResultTable.Clear()
            Dim strSQL As String = dc("207ce5cd697bfcc348391b95a00ecccf0aa03b61").ToString
            ' The year and store values pass through EscapeString before they are joined into the
            ' query text.
            strSQL += MySql.Data.MySqlClient.MySqlHelper.EscapeString(Me.txtDailyYear.Text) & dc("207ce5cd697bfcc348391b95a00ecccf0aa03b61")
            strSQL += MySql.Data.MySqlClient.MySqlHelper.EscapeString(Me.txtDailyStore.Text) & dc("d4cc3ddad58fcaf036fbd928c90eca251a09c596")

            conn.ConnectionString = dc("d4cc3ddad58fcaf036fbd928c90eca251a09c596") & App.Controls.LoginForm._lastServerBox.Text & dc("9a2c4ca219e56db15199b1f50505141b73d3971c") & App.Controls.LoginForm._lastUserBox.Text
            conn.ConnectionString &= dc("9a2c4ca219e56db15199b1f50505141b73d3971c") & App.Controls.LoginForm._lastPasswordBox.Text
            conn.ConnectionString &= dc("d4cc3ddad58fcaf036fbd928c90eca251a09c596")

            ' The outer Catch reports failures from Open, while the inner one reports failures
            ' from the query and fill. Finally closes the connection in either case.
            Try
                conn.Open()
                Try
                    MyCommand.Connection = conn
                    MyCommand.CommandText = strSQL
                    MyDA.SelectCommand = MyCommand
                    MyDA.Fill(ResultTable)
                Catch ex As MySql.Data.MySqlClient.MySqlException
                    MsgBox(dc("205ef69f2c608b7ed560f44d99ab16b8d6d23fa9") & ex.Message)
                End Try

            Catch ex As MySql.Data.MySqlClient.MySqlException
                MessageBox.Show(dc("a740c6ebad3501ba1b3237b2e6a7e8b7abdbbc7f") & ex.Message)
            Finally
                If Not conn.State = ConnectionState.Closed Then conn.Close()
            End Try

            ' This runs even after an error, so the row count reflects the cleared table.
            Call RefreshRowCount()
        End Sub

        Private Sub OpenHomepageLink(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles HelpLink.LinkClicked
            System.Diagnostics.Process.Start(dc("2083ec24861533e477f32205250bd71a17e08cb8"))
        End Sub

        Private Sub ExportDataToFile(ByVal sender As Object, ByVal e As EventArgs) Handles btnSaveCosts.Click
            ' The loop acts as a guard because Exit Sub ends it on its first pass, so an empty
            ' ResultTable3 only shows the error.
            While Me.BindingContext(ResultTable3).Count < 1
                MessageBox.Show(dc("283a3daa5d7e2924e37002b21f8a35de3e3e8462"), dtc("fd2fa9478b9ba2f992f2915f43057f41948d1481"), MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End While
            ExportSaveDialog = Me.GetFileName
            ExportSaveDialog.Filter = dtc("f9dc8ddfbd9e780bdfd783c0a134172769078392")
            ' Because the operator is And, both conditions are evaluated, including the trimmed
            ' file name when the dialog is cancelled.
            If ExportSaveDialog.ShowDialog() = Windows.Forms.DialogResult.OK And Not ExportSaveDialog.FileName.Trim = dc("05864f57d5dc801fee3529ce62144da6dd08d126") Then
                Dim fExport As New OptionsForm
                fExport.ShowInTaskbar = False
                fExport.ShowDialog()
            End If

        End Sub

        Private Sub OpenSupportLink(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles StatusLink.LinkClicked
            System.Diagnostics.Process.Start(dc("a954d8974eba61b6c1d60ff4719689eb4d456a9e"))
        End Sub

        Private Sub ExportAllData(ByVal sender As Object, ByVal e As EventArgs) Handles btnCreateFuelInvoices.Click

            ' This body runs at most once because of the Exit Sub below. The message after the
            ' loop is reached only when ResultTable3 has no rows.
            While Me.BindingContext(ResultTable3).Count >= 1
                ' This assigns the NameBox control reference, not its text.
                ImportPathBox = NameBox

                ExportSaveDialog = Me.GetFileName
                ExportSaveDialog.Filter = dtc("084f34ce15e88b84668b0d7facfc8a0e84ada49f")
                If ExportSaveDialog.ShowDialog() = Windows.Forms.DialogResult.OK And Not ExportSaveDialog.FileName.Trim = dtc("fd0e78880de0dc8c615b11012830aab9b876021a") Then

                    Dim fExport As New App.Grids.OptionsForm
                    fExport.ShowInTaskbar = False
                    fExport.ShowDialog()

                End If
                Exit Sub
            End While
            MessageBox.Show(dc("283a3a94c0f2f225ea0d0b60bb1b5da41e4b924f"), dtc("fd2fa9478b9ba2f992f2915f43057f41948d1481"), MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub

        End Sub

        Private Sub WaitForExportProgress(ByVal sender As Object, ByVal e As EventArgs) Handles NameBox.TextChanged
            ' Only one specific value starts the delayed export. Any other text is simply
            ' discarded by the Clear below.
            If Me.NameBox.Text = dtc("5b41fcc4674d98dd5061d92685b0a4cea4c02c44") Then
                InfoLabel.Text = dtc("287c76b8a3d1592df7e9b16b94f94050f4426591")
                ContentPanel.Visible = True
                PollTimer2.Start()
            End If
            ' Clear changes the text, which raises TextChanged again with empty text. That nested
            ' call does nothing except a further Clear.
            Call NameBox.Clear()

        End Sub

        Private Sub FinishExport(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PollTimer2.Tick
            ' The timer is stopped before exporting so that each start produces a single export.
            Call PollTimer2.Stop()
            Me.ExportTable(ExportSaveDialog.FileName, ResultTable3, -1)

        End Sub

#End Region

    End Class
End Namespace
