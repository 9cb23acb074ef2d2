' Loads one member's name, phone number and email from the members database when the dialog opens.
' It shows them in a read-only grid and binds the phone box to the same table. The connection uses
' the server, user and password held in Dialer.LoginForm, and the member key comes from
' Dialer.MainForm.StatusText. Button1 strips punctuation from the phone box and reformats the
' digits to the (000) 000-0000 pattern. It then passes the result to a mailto target, either
' through the shared web browser or the system shell, depending on CheckBox1.
#If VBC_VER >= 8 Then
Option Explicit On
Option Strict On
#End If
Imports System.Windows.Forms
Namespace AddressLookup
Friend NotInheritable Class OptionsDialog
    Public Sub New()
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub
''' <summary>
''' Only hides the dialog; Hide does not dispose it, so the loaded table and bindings remain.
''' </summary>
Private Sub CREATE_DGRID() Handles ImageButton13.Click
Me.Hide()
End Sub
Private Sub _PHONEBOOK_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
	Dim MYCONN As MySql.Data.MySqlClient.MySqlConnection
	Dim MYCOMMAND As MySql.Data.MySqlClient.MySqlCommand
	Dim MYADAPTER As MySql.Data.MySqlClient.MySqlDataAdapter
    Dim MYTABLE As System.Data.DataTable
	
	Dim MySqlDG As New System.Windows.Forms.DataGridTableStyle
    MySqlDG.AlternatingBackColor = System.Drawing.Color.GhostWhite
    MySqlDG.SelectionBackColor = System.Drawing.Color.LightSteelBlue
    Dim msqlId As New System.Windows.Forms.DataGridTextBoxColumn
    Dim msqlName As New System.Windows.Forms.DataGridTextBoxColumn
    Dim msqlDescription As New System.Windows.Forms.DataGridTextBoxColumn
	
	With msqlId
		' Each MappingName has to match a column name returned by the SELECT below for the style
		' to bind to it; NullText makes database nulls show as blank.
		.MappingName = "NAME"
		.HeaderText = "NAME"
		.Width = 150
		.NullText = ""
		.Alignment = HorizontalAlignment.Left
		.ReadOnly = True
	End With
	
    MySqlDG.GridColumnStyles.Add(msqlId)
	DataGrid1.TableStyles.Add(MySqlDG)
	
    With msqlName
		.MappingName = "PHONENUM"
		.HeaderText = "PHONENUM"
		.Width = 150
		.NullText = ""
		.Alignment = HorizontalAlignment.Left
		.ReadOnly = True
	End With
	
	MySqlDG.GridColumnStyles.Add(msqlName)
	
    With msqlDescription
		.MappingName = "EMAIL"
		.HeaderText = "EMAIL"
		.Width = 120
		.NullText = ""
		.Alignment = HorizontalAlignment.Left
		.ReadOnly = True
	End With
	
	MySqlDG.GridColumnStyles.Add(msqlDescription)
	
	MYCONN = New MySql.Data.MySqlClient.MySqlConnection
	MYCOMMAND = New MySql.Data.MySqlClient.MySqlCommand
	MYADAPTER = New MySql.Data.MySqlClient.MySqlDataAdapter
    MYTABLE = New System.Data.DataTable
	
	' The password is wrapped in double quotes with any inner quote doubled, so a semicolon or
	' quote inside it stays part of the value.
	MYCONN.ConnectionString = "server=" & Dialer.LoginForm.SavedServerBox.Text & ";" & "user id=" & Dialer.LoginForm.SavedUsernameBox.Text & "; password=" & """" & Dialer.LoginForm.SavedPasswordBox.Text.Replace("""", """""") & """" & "; database=members; pooling=false"
	
	Dim CSQLEND As String
	Dim CSQLSTATEMENT As String
CSQLEND = ""
CSQLSTATEMENT = "SELECT NAME,EMAIL,PHONENUM  FROM NEW_MEMBERS WHERE MEMBERID="
' The member key goes in as a parameter, so its text is never spliced into the SQL.
CSQLSTATEMENT = CSQLSTATEMENT & "?MEMBERID" & CSQLEND
	
	MYCONN.ConnectionString = "server=" & Dialer.LoginForm.SavedServerBox.Text & ";" & "user id=" & Dialer.LoginForm.SavedUsernameBox.Text & "; password=" & """" & Dialer.LoginForm.SavedPasswordBox.Text.Replace("""", """""") & """" & "; database=members; pooling=false"
	
	' The outer Catch handles a failed Open and the inner one a failed query or fill. Either way a
	' message is shown and Finally closes the connection. The grid is still bound afterwards to
	' whatever rows the table holds, possibly none.
	Try 
		MYCONN.Open()
        
        Try
            MYCOMMAND.Connection = MYCONN
            MYCOMMAND.CommandText = CSQLSTATEMENT
            MYCOMMAND.Parameters.AddWithValue("?MEMBERID", Dialer.MainForm.StatusText.ToString())
            MYADAPTER.SelectCommand = MYCOMMAND
            MYADAPTER.Fill(MYTABLE)
        Catch myerror As MySql.Data.MySqlClient.MySqlException
            MsgBox("Error getting datagrid table update data!" & myerror.Message)
        End Try
		
	Catch myerror As MySql.Data.MySqlClient.MySqlException
		
		MessageBox.Show("Error getting datagrid table update data!" & myerror.Message)
	Finally
		
		If MYCONN.State <> ConnectionState.Closed Then
			MYCONN.Close()
		End If
	End Try
	
	DataGrid1.SetDataBinding(MYTABLE, "")
	' The grid and this binding share one position on the table, so picking a row puts that row's
	' PHONENUM into PHONEBOX.
	PHONEBOX.DataBindings.Add(New System.Windows.Forms.Binding("TEXT", MYTABLE, "PHONENUM"))
End Sub
Private Sub ADD_NUM_TO_BOX(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button1.Click
    Dim CLEANED, h, number1 As String
    Dim number As Long
	Me.Hide()
	' Whitespace-only input counts as empty.
	If PHONEBOX.Text.Trim() = "" Then
		System.Windows.Forms.MessageBox.Show("PLEASE ENTER NUMERIC DATA!", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
		Exit Sub
	End If
	
	CLEANED = Replace(PHONEBOX.Text, "-", "")
	
	CLEANED = Replace(CLEANED, ")", "")
	
	CLEANED = Replace(CLEANED, "(", "")
	
	CLEANED = Replace(CLEANED, " ", "")
	
	CLEANED = Replace(CLEANED, ".", "")
	
	' For example, "(555) 123-4567" is cleaned to "5551234567", converted to 5551234567 and
	' formatted back to "(555) 123-4567". With eleven digits the extra one joins the first group,
	' giving "(1555) 123-4567". Non-numeric text leaves h as Nothing, so only the prefix is sent.
	If IsNumeric(CLEANED) = True Then
		number = CLng(CLEANED)
		number1 = String.Format("{0:(000) 000-0000}", number)
		h = number1
	End If
	
	' Checked sends the target to the system shell; unchecked navigates the main form's browser to
	' it.
	If CheckBox1.Checked = True Then GoTo RUN_EMAIL
	
	Dialer.MainForm.SharedWebBrowser.Navigate2("mailto://" & h)
	Exit Sub
	
RUN_EMAIL: 
    System.Diagnostics.Process.Start("mailto:" & h)
End Sub
End Class
End Namespace
