Imports MySql.Data.MySqlClient

Namespace App.Records
    ''' <summary>
    ''' Message form: loads the stored record for AppData.GOROUPID, lets the user edit title, text
    ''' and PDF path, then inserts a new row and reloads the customer list.
    ''' </summary>
    Friend NotInheritable Class CUSTOMERMESSAGE
        Public Sub New()

            InitializeComponent()

            'Add any initialization after the InitializeComponent() call.

        End Sub

#Region "معالج بيانات الرساله"
        ''' <summary>
        ''' Loads rows whose GoalID equals AppData.GOROUPID and binds the text boxes to the first
        ''' row of the result.
        ''' </summary>
        Private Sub CUSTOMERMESSAGE_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
            Dim connection As New MySqlConnection
            Dim command As New MySqlCommand

            Dim adapter As New MySqlDataAdapter
            Dim table As New DataTable
            Dim emptyText As String = ""
            Dim query As String = "SELECT * FROM ResPossiblitywhom WHERE GoalID=@goalid"
            connection.ConnectionString = "server=" & Dialer.LoginForm.SavedServerBox.Text & _
                                  ";user id=" & Dialer.LoginForm.SavedUsernameBox.Text & _
                                  ";password=" & """" & Dialer.LoginForm.SavedPasswordBox.Text.Replace("""", """""") & """" & _
                                  ";database=" & Dialer.LoginForm.SavedUsernameBox.Text
            Try
                connection.Open()
                Try
                    ' Connection to database
                    command.Connection = connection

                    command.CommandText = query
                    command.Parameters.Add("@goalid", AppData.GOROUPID.Text)

                    adapter.SelectCommand = command
                    adapter.Fill(table)
                Catch innerEx As MySqlException
                    MsgBox("Error connecting to the server: " & innerEx.Message)
                End Try

            Catch ex As MySqlException
                MessageBox.Show("Error connecting to the server: " & ex.Message)
            Finally
                ' Runs whether Fill succeeded or threw, so the connection is closed before the
                ' controls read the table.
                If (connection.State <> ConnectionState.Closed) Then
                    connection.Close()

                End If

            End Try


            ' Column names here must match the result columns exactly, including their spelling.
            SKIPBOX.DataBindings.Add(New Binding("Text", table, "CustommerName"))

            DESCRIPTIONBOX.DataBindings.Add(New Binding("Text", table, "Possiblity"))
            PATHBOX.DataBindings.Add(New Binding("Text", table, "PossiblitySubject"))

            ' A stored attachment path turns the checkbox on; setting Checked raises
            ' CheckedChanged, which also enables the browse button.
            If PATHBOX.Text.Trim <> "" Then
                CheckBox1.Enabled = True
                PATHBOX.Enabled = True
                CheckBox1.Checked = True
            End If

        End Sub
#End Region

        ''' <summary>
        ''' Hides rather than closes, so the form instance and its bindings are kept.
        ''' </summary>
        Private Sub ImageButton2_Click() Handles ImageButton2.Click
            Me.Hide()
        End Sub
#Region "الاطلاع على المرفقات"
        Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
            OpenFileDialog1.ShowDialog()
            ' An empty FileName leaves PATHBOX as it was.
            If OpenFileDialog1.FileName.Trim = "" Then
                Exit Sub
            Else

                PATHBOX.Text = Me.OpenFileDialog1.FileName.ToString()
            End If

        End Sub
#End Region

#Region "الاطلاع على الملف المرفق "
        ''' <summary>
        ''' The path box and browse button are usable only while the box is checked; save reads
        ''' PATHBOX only in that state.
        ''' </summary>
        Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
            If CheckBox1.Checked = True Then
                PATHBOX.Enabled = True
                Button1.Enabled = True

            Else
                PATHBOX.Enabled = False
                Button1.Enabled = False

            End If
        End Sub
#End Region

#Region "معالج تطوير الرساله"
        Private Sub ImageButton1_Click() Handles ImageButton1.Click

            ' Checks run in this order: attachment path, then title, then text. The text may be
            ' empty when a PDF is attached.
            If CheckBox1.Checked = True And PATHBOX.Text.Trim = "" Then
                MessageBox.Show("لابد من اختيار ملف pdf للارفاق ", "John Smith ", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If
            If DESCRIPTIONBOX.Text.Trim = "" Then
                MessageBox.Show("لابد من كتابه عنوان الرساله", "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                DESCRIPTIONBOX.Focus()
                Exit Sub

            End If
            If SKIPBOX.Text.Trim = "" And CheckBox1.Checked = False Then
                MessageBox.Show("لابد من كتابه نص الرساله", "John Smith ", MessageBoxButtons.OK, MessageBoxIcon.Error)
                SKIPBOX.Focus()
                Exit Sub
            End If
            Dim connection As New MySqlConnection
            Dim command As New MySqlCommand

            Dim adapter As New MySqlDataAdapter
            Dim currentDate As Date = Date.Now()
            Dim timeText As String = currentDate.ToShortTimeString
            Dim dateText As String = Date.Now.ToShortDateString
            Dim unusedText As String = ""

            ' Build connection string
            connection.ConnectionString = "server=" & Dialer.LoginForm.SavedServerBox.Text & _
                                  ";user id=" & Dialer.LoginForm.SavedUsernameBox.Text & _
                                  ";password=" & """" & Dialer.LoginForm.SavedPasswordBox.Text.Replace("""", """""") & """" & _
                                  ";database=" & Dialer.LoginForm.SavedUsernameBox.Text
            ' Single quotes are removed and the cleaned text is written back, so the box shows
            ' what gets stored.
            SKIPBOX.Text = SKIPBOX.Text.Replace("'", "")
            command.Connection = connection

            ' When no PDF is attached, an empty string is stored as the attachment.
            Dim noAttachment As String = ""
            Dim attachment As String

            If CheckBox1.Checked = True Then
                attachment = PATHBOX.Text

            Else
                attachment = noAttachment
            End If
            Try

                ' Open connection

                connection.Open()

                ' Parameters are matched by name, so the order of the Add calls below does not
                ' matter. The title goes to PossiblitySubject, the message text to CustommerName
                ' and the PDF path to Possiblity.
                command.CommandText = "insert into resposiblitywhom(CompanyID,GOALID,PossiblitySubject,Possiblity,DateOfTransaction,CustommerName,EmployeeID,FrontID) values(@compid,@goalid,@possiblytsubj,@possiblity,@datetransac,@cust,@empid,@fronttid)"
                command.Prepare()
                command.Parameters.Add("@compid", AppData.GOROUPID.Text)
                command.Parameters.Add("@goalid", Dialer.MainForm.CurrentUserId.ToString)
                command.Parameters.Add("@possiblytsubj", DESCRIPTIONBOX.Text)

                ' Short date string in the current culture's format, not a date value.
                command.Parameters.Add("@datetransac", dateText)
                command.Parameters.Add("@cust", SKIPBOX.Text)

                command.Parameters.Add("@fronttid", Dialer.MainForm.CountryBox.Text)


                command.Parameters.Add("@empid", Dialer.MainForm.QuantityBox.Text)
                command.Parameters.Add("@frontid", Dialer.LoginForm.SavedUsernameBox.Text)
                command.Parameters.Add("@possiblity", attachment)

                command.ExecuteNonQuery()



            Catch ex As MySqlException

                MsgBox("Error connecting to the server: " & ex.Message)
            Finally
                If (connection.State <> ConnectionState.Closed) Then
                    connection.Close()

                End If

            End Try
            ' Runs even when the insert failed, because the exception is caught above.
            Call LoadCustomers()
            Me.Hide()
        End Sub
#End Region

        ''' <summary>
        ''' Replaces the contents of AppData.Customerdatasource with the current user's rows from
        ''' cust_returnint.
        ''' </summary>
        Private Sub LoadCustomers()
            Dim currentDate As Date = Date.Now()
            Dim timeText As String = currentDate.ToShortTimeString
            Dim dateText As String = Date.Now.ToShortDateString
            Dim tableName As String = "â_cust-returnint"
            Dim connection As New MySqlConnection
            Dim command As New MySqlCommand

            Dim adapter As New MySqlDataAdapter

            ' Cleared first so Fill does not append to old rows; if the query fails, the list
            ' stays empty.
            AppData.Customerdatasource.Clear()
            ' Build connection string

            Dim employeeId As String = Dialer.MainForm.CurrentUserId
            connection.ConnectionString = "server=" & Dialer.LoginForm.SavedServerBox.Text & _
                                 ";user id=" & Dialer.LoginForm.SavedUsernameBox.Text & _
                                 ";password=" & """" & Dialer.LoginForm.SavedPasswordBox.Text.Replace("""", """""") & """" & _
                                 ";database=" & Dialer.LoginForm.SavedUsernameBox.Text
            Dim query As String = "SELECT * from cust_returnint where EmployeeID=@empid"

            connection.ConnectionString = "server=" & Dialer.LoginForm.SavedServerBox.Text & _
                                ";user id=" & Dialer.LoginForm.SavedUsernameBox.Text & _
                                ";password=" & """" & Dialer.LoginForm.SavedPasswordBox.Text.Replace("""", """""") & """" & _
                                ";database=" & Dialer.LoginForm.SavedUsernameBox.Text


            Try
                connection.Open()
                Try
                    command.Connection = connection
                    command.CommandText = query
                    command.Parameters.Add("@empid", Dialer.MainForm.CurrentUserId.ToString)
                    adapter.SelectCommand = command
                    adapter.Fill(AppData.Customerdatasource)

                Catch innerEx As MySqlException
                    MsgBox("Error connecting to the server: " & innerEx.Message)
                End Try



            Catch ex As MySqlException
                MessageBox.Show("Error connecting to the server: " & ex.Message)
            Finally
                If (connection.State <> ConnectionState.Closed) Then
                    connection.Close()

                End If

            End Try
        End Sub
    End Class
End Namespace
