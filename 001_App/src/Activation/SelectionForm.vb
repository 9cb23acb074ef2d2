' Lets the user pick one of two modes with radio buttons, loads the matching combo box from a
' MySQL database, and on OK loads rows for the chosen combo value into Billing.MainForm.MainTable.
' Checking SecondRadio fills FirstCombo through cargaabogados, and OK then runs cargaclientes on
' FirstCombo's value. Checking FirstRadio fills SecondCombo through cargacolectores, and OK then
' runs cargauno on SecondCombo's value. So a radio must be checked, and its combo loaded, before
' OK has a value to query. Each combo also has type-ahead completion handlers, and every query
' builds its connection from the text boxes on App.Controls.LoginForm.
Imports App.Controls
Imports Billing

Namespace Activation
Public NotInheritable Class SelectionForm
  Public Delegate Sub KeyPressRelay(ByVal sender As Object, ByVal e As KeyPressEventArgs)
  ''' <summary>
  ''' Called at the end of the guarded KeyPress handlers once a completion has been applied. When it
  ''' is Nothing, the event goes no further.
  ''' </summary>
  Dim relayHandler As KeyPressRelay

  Public Sub New()
    MyBase.New()

    InitializeComponent()
  End Sub

  ''' <summary>
  ''' Two handlers are attached to FirstCombo.KeyPress, so both run on each key. This one completes
  ''' only while AutoCompleteEnabled is True. It returns without relaying when no item matches.
  ''' </summary>
  Private Sub FirstCombo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles FirstCombo.KeyPress
    ' Backspace, Enter and other control characters are left to the combo's default handling.
    If Char.IsControl(e.KeyChar) Then
      Exit Sub
    End If
    If AutoCompleteEnabled Then
      Dim de = Me
      ' Drops any selected or trailing text, so the candidate is what the user has typed so far
      ' plus the new key.
      Dim strKeyPressed As String = FirstCombo.Text.Substring(0, FirstCombo.SelectionStart) & e.KeyChar
      Dim n As Integer = FirstCombo.FindStringExact(strKeyPressed)
      ' An exact match is tried first, and then the first item that starts with the candidate.
      If n = -1 Then
        n = FirstCombo.FindString(strKeyPressed)
      End If
      If n = -1 Then
        Exit Sub
      End If
      FirstCombo.SelectedIndex = n
      ' Example: items "ACME" and "ACTA", text "AC", caret at 2, key "M". The candidate is "ACM",
      ' which has no exact match, and FindString gives 0. The text becomes "ACME", the caret moves
      ' to 3, and "E" is selected, so the next key overwrites it.
      FirstCombo.SelectionStart = strKeyPressed.Length
      FirstCombo.SelectionLength = (FirstCombo.Text.Length - FirstCombo.SelectionStart)
      ' The completed text already holds the typed character, so the key is suppressed to keep it
      ' from being inserted twice.
      e.Handled = True
      de = Nothing
    End If
    If relayHandler Is Nothing Then
      Exit Sub
    Else
      relayHandler(sender, e)
    End If

  End Sub

  ''' <summary>
  ''' Does the same completion as FirstCombo_KeyPress but without the AutoCompleteEnabled check.
  ''' While _autoComplete is False, this is the handler that completes FirstCombo.
  ''' </summary>
  Private Sub FirstCombo_KeyPress2(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles FirstCombo.KeyPress
    If Char.IsControl(e.KeyChar) Then
      Exit Sub
    End If
    Dim combobox = FirstCombo
    Dim strKeyPressed As String = combobox.Text.Substring(0, combobox.SelectionStart) & e.KeyChar
    Dim n As Integer = combobox.FindStringExact(strKeyPressed)
    If n = -1 Then
      n = combobox.FindString(strKeyPressed)
    End If
    If n = -1 Then
      Exit Sub
    End If
    combobox.SelectedIndex = n
    combobox.SelectionStart = strKeyPressed.Length
    combobox.SelectionLength = (combobox.Text.Length - combobox.SelectionStart)
    e.Handled = True
    combobox = Nothing

  End Sub

  
  ''' <summary>
  ''' The guarded counterpart for SecondCombo. It looks up the match in SecondCombo.
  ''' </summary>
  Private Sub SecondCombo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles SecondCombo.KeyPress
    If Char.IsControl(e.KeyChar) Then
      Exit Sub
    End If
    If AutoCompleteEnabled Then
      Dim _com7 = Me
      Dim strKeyPressed As String = SecondCombo.Text.Substring(0, SecondCombo.SelectionStart) & e.KeyChar
      Dim n As Integer = SecondCombo.FindStringExact(strKeyPressed)
      If n = -1 Then
        n = SecondCombo.FindString(strKeyPressed)
      End If
      If n = -1 Then
        Exit Sub
      End If
      FirstCombo.SelectedIndex = n
      FirstCombo.SelectionStart = strKeyPressed.Length
      FirstCombo.SelectionLength = (SecondCombo.Text.Length - SecondCombo.SelectionStart)
      e.Handled = True
      _com7 = Nothing
    End If
    If relayHandler Is Nothing Then
      Exit Sub
    Else
      relayHandler(sender, e)
    End If

  End Sub

  ''' <summary>
  ''' Completes SecondCombo unconditionally, with the same steps as FirstCombo_KeyPress2.
  ''' </summary>
  Private Sub SecondCombo_KeyPress2(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles SecondCombo.KeyPress
    If Char.IsControl(e.KeyChar) Then
      Exit Sub
    End If
    Dim combobox = SecondCombo
    Dim strKeyPressed As String = combobox.Text.Substring(0, combobox.SelectionStart) & e.KeyChar
    Dim n As Integer = combobox.FindStringExact(strKeyPressed)
    If n = -1 Then
      n = combobox.FindString(strKeyPressed)
    End If
    If n = -1 Then
      Exit Sub
    End If
    combobox.SelectedIndex = n
    combobox.SelectionStart = strKeyPressed.Length
    combobox.SelectionLength = (combobox.Text.Length - combobox.SelectionStart)
    e.Handled = True
    combobox = Nothing
  End Sub

  ''' <summary>
  ''' Gates only the two handlers that also relay to relayHandler.
  ''' </summary>
  Private _autoComplete As Boolean = False

  Private ReadOnly Property AutoCompleteEnabled() As Boolean
    Get
      Return _autoComplete
    End Get
  End Property


  Private Sub SecondRadio_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SecondRadio.CheckedChanged
    If SecondRadio.Checked = True Then
      ' The placeholder stays visible if the load fails before DataSource is set. A successful
      ' load replaces it through the binding.
      FirstCombo.Text = "NO SE CARGARON ABOGADOS"
      cargaabogados()

    End If
  End Sub
  


  Private Sub FirstRadio_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FirstRadio.CheckedChanged

    If FirstRadio.Checked = True Then
      SecondCombo.Text = "NO SE CARGARON Colectores"
      cargacolectores()

    End If
  End Sub


  ''' <summary>
  ''' Runs when OK is pressed with SecondRadio checked. Empties MainTable and refills it with client
  ''' detail rows whose id_cliente equals FirstCombo's selected value.
  ''' </summary>
  Private Sub cargaclientes()
    Dim ObjConn As New MySql.Data.MySqlClient.MySqlConnection
    Dim ObjCmd As New MySql.Data.MySqlClient.MySqlCommand
    Dim ObjDtAdp As New MySql.Data.MySqlClient.MySqlDataAdapter

    ' Clearing first means MainTable is left empty if the connection or the query fails.
    Billing.MainForm.MainTable.Clear()

    ' Built on each call from LoginForm's text boxes, so it uses whatever they hold at the moment
    ' of the call.
    ObjConn.ConnectionString = "Server=" + App.Controls.LoginForm._lastServerBox.Text + ";Uid=" + App.Controls.LoginForm._lastUserBox.Text + _
      ";Pwd=" + App.Controls.LoginForm._lastPasswordBox.Text + ";" & ";database=" & App.Controls.LoginForm._lastUserBox.Text
    Dim ordenar As String = " ORDER BY SIS ASC"

    Dim SQLstr As String = "SELECT RAZON_SOCIAL,ruc,id_cliente,DOMICILIOOP,CIUDADOP,TELEFONO1 ,telefono2, " + _
    "ocupacion,telefonooc,ciudadoc,refpernombre,refperdom,refperciu, " + _
    "refpertel,refemplnomb,refempldom,refempltel,refempldom from clientes1 WHERE id_cliente ="

    SQLstr = SQLstr + "@id_cliente" + ordenar
    ' The outer Try catches failures to open the connection, and the inner one catches failures to
    ' run the query. Finally closes the connection either way.
    Try
      ObjConn.Open()
      Try
        With ObjCmd
          .Connection = ObjConn
          .CommandText = SQLstr
          ' When no item is selected, DBNull is sent. The comparison "= NULL" matches no rows, so
          ' MainTable stays empty.
          .Parameters.AddWithValue("@id_cliente", If(FirstCombo.SelectedValue, DBNull.Value))
        End With
        With ObjDtAdp
          .SelectCommand = ObjCmd
          .Fill(Billing.MainForm.MainTable)

        End With
      Catch exc As MySql.Data.MySqlClient.MySqlException
        MsgBox("Error al llenar datos: " + exc.Message)


      End Try
    Catch excCon As MySql.Data.MySqlClient.MySqlException
      MessageBox.Show("Error al intentar conectarce con la BD: " + excCon.Message)

    Finally
      If ObjConn.State <> ConnectionState.Closed Then
        ObjConn.Close()

      End If

    End Try
    ' Set even when the load failed, so MainForm sees the filter regardless of the outcome.
    Billing.MainForm.ActiveFilter = "CLIENTE"

  End Sub

  ''' <summary>
  ''' The FirstRadio branch of OK. Fills MainTable with apellido_banco rows for SecondCombo's
  ''' selected id that also match the estado condition, then clears ActiveFilter.
  ''' </summary>
  Private Sub cargauno()
    Dim ObjConn As New MySql.Data.MySqlClient.MySqlConnection
    Dim ObjCmd As New MySql.Data.MySqlClient.MySqlCommand
    Dim ObjDtAdp As New MySql.Data.MySqlClient.MySqlDataAdapter

    Billing.MainForm.MainTable.Clear()

    ObjConn.ConnectionString = "Server=" + App.Controls.LoginForm._lastServerBox.Text + ";Uid=" + App.Controls.LoginForm._lastUserBox.Text + _
      ";Pwd=" + App.Controls.LoginForm._lastPasswordBox.Text + ";" & ";database=" & App.Controls.LoginForm._lastUserBox.Text
    Dim estado As String = " and estado='1'"
    Dim SQLstr As String = "SELECT apellido_banco from clienbanco where   id_cliente = "

    SQLstr = SQLstr + "@id_cliente" + estado
    Try
      ObjConn.Open()
      Try
        With ObjCmd
          .Connection = ObjConn
          .CommandText = SQLstr
          .Parameters.AddWithValue("@id_cliente", If(SecondCombo.SelectedValue, DBNull.Value))
        End With
        With ObjDtAdp
          .SelectCommand = ObjCmd
          .Fill(Billing.MainForm.MainTable)

        End With
      Catch exc As MySql.Data.MySqlClient.MySqlException
        MsgBox("Error al llenar datos: " + exc.Message)


      End Try
    Catch excCon As MySql.Data.MySqlClient.MySqlException
      MessageBox.Show("Error al intentar conectarce con la BD: " + excCon.Message)

    Finally
      If ObjConn.State <> ConnectionState.Closed Then
        ObjConn.Close()

      End If

    End Try
    Billing.MainForm.ActiveFilter = ""

  End Sub
  ''' <summary>
  ''' Binds FirstCombo to a new table, showing RAZON_SOCIAL and using id_cliente as SelectedValue,
  ''' which cargaclientes reads later.
  ''' </summary>
  Private Sub cargaabogados()
    Dim ObjConn As New MySql.Data.MySqlClient.MySqlConnection
    Dim ObjCmd As New MySql.Data.MySqlClient.MySqlCommand
    Dim ObjDtAdp As New MySql.Data.MySqlClient.MySqlDataAdapter
    Dim ObjTable As New DataTable

    ObjConn.ConnectionString = "Server=" + App.Controls.LoginForm._lastServerBox.Text + ";Uid=" + App.Controls.LoginForm._lastUserBox.Text + _
      ";Pwd=" + App.Controls.LoginForm._lastPasswordBox.Text + ";" & ";database=" & App.Controls.LoginForm._lastUserBox.Text
    Dim SQLstr As String = "SELECT RAZON_SOCIAL ,id_cliente from clientes1 where  activo='2' ORDER BY SIS ASC"

    SQLstr += ""

    Try
      ObjConn.Open()
      Try
        With ObjCmd
          .Connection = ObjConn
          .CommandText = SQLstr
        End With
        With ObjDtAdp
          .SelectCommand = ObjCmd
          .Fill(ObjTable)
          ' DataSource is set only after Fill succeeds, so a failed query leaves the previous
          ' items and the placeholder in place.
          FirstCombo.DataSource = ObjTable
          FirstCombo.DisplayMember = "RAZON_SOCIAL"
          FirstCombo.ValueMember = "id_cliente"
        End With
      Catch exc As MySql.Data.MySqlClient.MySqlException
        MsgBox("Error al llenar datos: " + exc.Message)


      End Try
    Catch excCon As MySql.Data.MySqlClient.MySqlException
      MessageBox.Show("Error al intentar conectarce con la BD: " + excCon.Message)

    Finally
      If ObjConn.State <> ConnectionState.Closed Then
        ObjConn.Close()

      End If

    End Try

  End Sub

  ''' <summary>
  ''' Binds SecondCombo to users, showing usuario and using id as SelectedValue, which cargauno
  ''' reads later.
  ''' </summary>
  Private Sub cargacolectores()
    Dim ObjConn As New MySql.Data.MySqlClient.MySqlConnection
    Dim ObjCmd As New MySql.Data.MySqlClient.MySqlCommand
    Dim ObjDtAdp As New MySql.Data.MySqlClient.MySqlDataAdapter
    Dim ObjTable As New DataTable

    Dim SQLstr As String = "SELECT usuario,id from sistemausarios"

    SQLstr += ""
    ObjConn.ConnectionString = "Server=" + App.Controls.LoginForm._lastServerBox.Text + ";Uid=" + App.Controls.LoginForm._lastUserBox.Text + _
      ";Pwd=" + App.Controls.LoginForm._lastPasswordBox.Text + ";" & ";database=" & App.Controls.LoginForm._lastUserBox.Text

    Try
      ObjConn.Open()
      Try
        With ObjCmd
          .Connection = ObjConn
          .CommandText = SQLstr
        End With
        With ObjDtAdp
          .SelectCommand = ObjCmd
          .Fill(ObjTable)
          SecondCombo.DataSource = ObjTable
          SecondCombo.DisplayMember = "usuario"
          SecondCombo.ValueMember = "id"

        End With
      Catch exc As MySql.Data.MySqlClient.MySqlException

        MsgBox("Error al llenar datos: " + exc.Message)


      End Try
    Catch excCon As MySql.Data.MySqlClient.MySqlException
      MessageBox.Show("Error al intentar conectarce con la BD: " + excCon.Message)

    Finally
      If ObjConn.State <> ConnectionState.Closed Then
        ObjConn.Close()

      End If

    End Try

  End Sub


  Private Sub carg(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

  End Sub

  ''' <summary>
  ''' Refuses to proceed when neither radio is checked. Otherwise it loads MainTable for the checked
  ''' mode and labels MainForm's entry box.
  ''' </summary>
  Private Sub OkButton_Click() Handles OkButton.Click
    If FirstRadio.Checked = False And SecondRadio.Checked = False Then
      MessageBox.Show("NO SE SELECCION EJECUTIVO DE CUENTA", "error", MessageBoxButtons.OK, MessageBoxIcon.Hand)
      Exit Sub
    End If
    If SecondRadio.Checked = True Then
      cargaclientes()
    End If
    If FirstRadio.Checked = True Then
      cargauno()
    End If

    ' Written for either mode, even if the load before it reported an error.
    Billing.MainForm.EntryTextBox31.Text = "CLIENTE BUSCADO POR AGENTE DE COBRO"

    ' Hiding instead of closing keeps the form instance, along with its loaded combos and
    ' selections, for the next time it is shown.
    Me.Hide()


  End Sub

  ''' <summary>
  ''' Hides without touching MainTable, so MainForm keeps whatever it last held.
  ''' </summary>
  Private Sub CloseButton_Click() Handles CloseButton.Click
    Me.Hide()
  End Sub
End Class
End Namespace
