' When the form loads, it styles three DataGrids, reads four result sets from a MySQL database
' over one connection, and binds them to those grids, a category combo box and several text boxes.
' The connection string is built from the server, user and password held in shared text boxes on
' LoginForm, so those must already hold values. One command and one adapter are pointed at each
' query in turn while the connection stays open, and the finally block closes it. A grid and the
' text boxes bound to the same DataTable share one current row, so moving through a grid changes
' what those text boxes show.
Imports MySql.Data.MySqlClient

Namespace App.Grids
Partial Public NotInheritable Class MainForm
    Inherits System.Windows.Forms.Form

    Private Sub LoadGridData(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Setting SelectedIndex to 0 needs each combo box to hold at least one item already, or it
        ' throws before any data is loaded.
        TypeBox.SelectedIndex = 0
        ModeComboBox.SelectedIndex = 0
        Dim myConnectionser As New MySqlConnection
        Dim myCommandser As New MySqlCommand
        Dim myAdapterser As New MySqlDataAdapter
        ' Two of these tables receive the same full REFERENCEDATA query but stay separate objects,
        ' so each has its own current row.
        Dim PERSONNELREG As New DataTable
        Dim ACCOUNTOFFICERREG As New DataTable
        Dim COMMENTSREG As New DataTable
        Dim CHARGEDTYPEREG As New DataTable
        '=== Update the Data Grid Table Style columns ====  
        Dim PERSONNELREGdata As New DataGridTableStyle
        'Creating the alternating color style 
        PERSONNELREGdata.AlternatingBackColor = Color.AliceBlue
        PERSONNELREGdata.SelectionBackColor = Color.LightSteelBlue
        ' The style is attached before any columns are added to it, and all three styles are
        ' attached before the grids get a DataSource near the end of the method.
        CollectionsMaxSubccountSubledgerRegistration1.TableStyles.Add(PERSONNELREGdata)
        Dim PERSONNELREGid As New DataGridTextBoxColumn
        PERSONNELREGid.MappingName = "PERSONID"
        PERSONNELREGid.HeaderText = "ID"
        PERSONNELREGid.Width = 90
        ' NullText is what a cell shows for DBNull, so a missing ID shows blank while the name
        ' columns below show a prompt instead.
        PERSONNELREGid.NullText = ""
        PERSONNELREGid.Alignment = HorizontalAlignment.Left
        ' Only the personnel grid's columns are editable; the other two grids are read-only. Edits
        ' stay in the in-memory DataTable, since no adapter Update is called in this method.
        PERSONNELREGid.ReadOnly = False
        PERSONNELREGdata.GridColumnStyles.Add(PERSONNELREGid)
        Dim PERSONNELREGname As New DataGridTextBoxColumn
        PERSONNELREGname.MappingName = "FIRSTNAME"
        PERSONNELREGname.HeaderText = "FIRST NAME"
        PERSONNELREGname.Width = 120
        PERSONNELREGname.NullText = "Enter keyword ... "
        PERSONNELREGname.Alignment = HorizontalAlignment.Left
        PERSONNELREGname.ReadOnly = False
        PERSONNELREGdata.GridColumnStyles.Add(PERSONNELREGname)
        Dim PERSONNELREGmiddlename As New DataGridTextBoxColumn
        PERSONNELREGmiddlename.MappingName = "MIDDLENAME"
        PERSONNELREGmiddlename.HeaderText = "MIDDLE NAME"
        PERSONNELREGmiddlename.Width = 110
        PERSONNELREGmiddlename.NullText = "Enter keyword ... "
        PERSONNELREGmiddlename.Alignment = HorizontalAlignment.Left
        PERSONNELREGmiddlename.ReadOnly = False
        PERSONNELREGdata.GridColumnStyles.Add(PERSONNELREGmiddlename)
        'Create DataTable style for the account officers datagrid
        Dim ACCOUNTOFFICERREGdata As New DataGridTableStyle
        'Creating the alternating color style 
        ACCOUNTOFFICERREGdata.AlternatingBackColor = Color.AliceBlue
        ACCOUNTOFFICERREGdata.SelectionBackColor = Color.LightSteelBlue
        Dim ACCOUNTOFFICERREGid As New DataGridTextBoxColumn
        ACCOUNTOFFICERREGid.MappingName = "REGNO"
        ACCOUNTOFFICERREGid.HeaderText = "ID"
        ACCOUNTOFFICERREGid.Width = 110
        ACCOUNTOFFICERREGid.NullText = ""
        ACCOUNTOFFICERREGid.Alignment = HorizontalAlignment.Left
        ACCOUNTOFFICERREGid.ReadOnly = True
        ACCOUNTOFFICERREGdata.GridColumnStyles.Add(ACCOUNTOFFICERREGid)
        OrdersGrid.TableStyles.Add(ACCOUNTOFFICERREGdata)
        Dim ACCOUNTOFFICERREGname As New DataGridTextBoxColumn
        ACCOUNTOFFICERREGname.MappingName = "ACCOUNTOFFICERNAME"
        ACCOUNTOFFICERREGname.HeaderText = "NAME"
        ACCOUNTOFFICERREGname.Width = 120
        ACCOUNTOFFICERREGname.NullText = "Enter numeric ... "
        ACCOUNTOFFICERREGname.Alignment = HorizontalAlignment.Left
        ACCOUNTOFFICERREGname.ReadOnly = True
        ACCOUNTOFFICERREGdata.GridColumnStyles.Add(ACCOUNTOFFICERREGname)
        Dim ACCOUNTOFFICERREGphysicaladdress As New DataGridTextBoxColumn
        ACCOUNTOFFICERREGphysicaladdress.MappingName = "PHYSICALADDRESS"
        ACCOUNTOFFICERREGphysicaladdress.HeaderText = "P. ADDRESS"
        ACCOUNTOFFICERREGphysicaladdress.Width = 90
        ACCOUNTOFFICERREGphysicaladdress.NullText = ""
        ACCOUNTOFFICERREGphysicaladdress.Alignment = HorizontalAlignment.Left
        ACCOUNTOFFICERREGphysicaladdress.ReadOnly = True
        ACCOUNTOFFICERREGdata.GridColumnStyles.Add(ACCOUNTOFFICERREGphysicaladdress)
        'Create DataTable style for the remittances datagrid
        Dim ACCOUNTOFFICERREGempolveryid As New DataGridTableStyle
        'Creating the alternating color style 
        ACCOUNTOFFICERREGempolveryid.AlternatingBackColor = Color.AliceBlue
        ACCOUNTOFFICERREGempolveryid.SelectionBackColor = Color.LightSteelBlue
        Dim ACCOUNTOFFICERREGremittanceid As New DataGridTextBoxColumn
        ACCOUNTOFFICERREGremittanceid.MappingName = "REMITTANCEID"
        ACCOUNTOFFICERREGremittanceid.HeaderText = "REMITTANCE ID"
        ACCOUNTOFFICERREGremittanceid.Width = 120
        ACCOUNTOFFICERREGremittanceid.NullText = "Enter numeric ... "
        ACCOUNTOFFICERREGremittanceid.Alignment = HorizontalAlignment.Left
        ACCOUNTOFFICERREGremittanceid.ReadOnly = True
        ACCOUNTOFFICERREGempolveryid.GridColumnStyles.Add(ACCOUNTOFFICERREGremittanceid)
        ItemsGrid.TableStyles.Add(ACCOUNTOFFICERREGempolveryid)
        Dim ACCOUNTOFFICERREGdetail As New DataGridTextBoxColumn
        ACCOUNTOFFICERREGdetail.MappingName = ""
        ACCOUNTOFFICERREGdetail.HeaderText = ""
        ACCOUNTOFFICERREGdetail.Width = 95
        ACCOUNTOFFICERREGdetail.NullText = ""
        ACCOUNTOFFICERREGdetail.Alignment = HorizontalAlignment.Left
        ACCOUNTOFFICERREGdetail.ReadOnly = True
        ACCOUNTOFFICERREGempolveryid.GridColumnStyles.Add(ACCOUNTOFFICERREGdetail)
        Dim ACCOUNTOFFICERREGpaymentdate As New DataGridTextBoxColumn
        ACCOUNTOFFICERREGpaymentdate.MappingName = "PAYMENTDATE"
        ACCOUNTOFFICERREGpaymentdate.HeaderText = "PAYMENT DATE"
        ACCOUNTOFFICERREGpaymentdate.Width = 120
        ACCOUNTOFFICERREGpaymentdate.NullText = "Enter numeric ... "
        ACCOUNTOFFICERREGpaymentdate.Alignment = HorizontalAlignment.Left
        ACCOUNTOFFICERREGpaymentdate.ReadOnly = True
        ACCOUNTOFFICERREGempolveryid.GridColumnStyles.Add(ACCOUNTOFFICERREGpaymentdate)
        Dim ACCOUNTOFFICERREGoradate As New DataGridTextBoxColumn
        ACCOUNTOFFICERREGoradate.MappingName = "CREATEDDATE"
        ACCOUNTOFFICERREGoradate.HeaderText = "CREATED DATE"
        ACCOUNTOFFICERREGoradate.Width = 200
        ACCOUNTOFFICERREGoradate.NullText = ""
        ACCOUNTOFFICERREGoradate.Alignment = HorizontalAlignment.Left
        ACCOUNTOFFICERREGoradate.ReadOnly = True
        ACCOUNTOFFICERREGempolveryid.GridColumnStyles.Add(ACCOUNTOFFICERREGoradate)
        ' Values are joined by plain concatenation, so a semicolon inside the server, user or
        ' password text would be read as the start of another key.
        myConnectionser.ConnectionString = "server=" & App.Controls.LoginForm._lastServerBox.Text _
                   & ";userid=" & App.Controls.LoginForm._lastUserBox.Text _
                   & ";password=" & App.Controls.LoginForm._lastPasswordBox.Text _
                   & ";database=cytania"
        Dim Myrecords2 As String = "SELECT * FROM REFERENCEDATA"
        Dim MyRecords3 As String = "SELECT * FROM REFERENCEDATA"
        ' Only this query filters rows, keeping those whose TRANSFERTYPE equals the string '2'. It
        ' names its columns explicitly, including REGNO, REMITTANCEREFNO and BANKBRANCH, which
        ' text boxes bind to below.
        Dim MyRecords5 As String = "SELECT REGNO,PERSONID,CHARGESTYPE,ACCOUNTOFFICERNAME,ACCOUNTOFFICERJOBFUNCTION,PHYSICALADDRESS,PERIODSELECTED,REMITTANCEREFNO,REMITTANCEID,CASHCOLLECTED, TRANSFERTYPE,PAYMENTDATE,BANKBRANCH,COMMENTS,EMPLOYERMANDATECODE,CREATEDDATE,EMPLOYERNAME,EMPLOYERCODE,CUSTOMERNAME,CUSTOMERCODE,EQUIPMENTDELIVERYORDERNO,CHARGESOUTSTANDING FROM REFERENCEDATA WHERE TRANSFERTYPE='2'"
        ' ORGCODE is the text the user sees in CategoryBox, while COLLECTIONS_EXPENSESCODE becomes
        ' its SelectedValue.
        Dim MyRecords6 As String = "SELECT ORGCODE,COLLECTIONS_EXPENSESCODE FROM COLLECTIONS_EXPENSES"
        'Setting the output of the filled details in the datagrids
        myConnectionser.ConnectionString = "server=" & App.Controls.LoginForm._lastServerBox.Text _
           & ";userid=" & App.Controls.LoginForm._lastUserBox.Text _
           & ";password=" & App.Controls.LoginForm._lastPasswordBox.Text _
           & ";database=cytania"
        ' The outer handler catches a failed Open. The inner one catches query errors, so a
        ' failing Fill skips the fills after it while earlier tables keep their rows.
        Try
            myConnectionser.Open()
            Try
                myCommandser.Connection = myConnectionser
                myCommandser.CommandText = Myrecords2
                myAdapterser.SelectCommand = myCommandser
                ' Because the connection is already open, Fill leaves it open after each query
                ' instead of opening and closing it for every call.
                myAdapterser.Fill(PERSONNELREG)
                myCommandser.Connection = myConnectionser
                myCommandser.CommandText = MyRecords3
                myAdapterser.SelectCommand = myCommandser
                myAdapterser.Fill(ACCOUNTOFFICERREG)
                myCommandser.Connection = myConnectionser
                myCommandser.CommandText = MyRecords5
                myAdapterser.SelectCommand = myCommandser
                myAdapterser.Fill(COMMENTSREG)
                'Sending the SQL query to the database, COLLECTIONS_EXPENSES Database Table
                myCommandser.Connection = myConnectionser
                myCommandser.CommandText = MyRecords6
                myAdapterser.SelectCommand = myCommandser
                myAdapterser.Fill(CHARGEDTYPEREG)
                ' CategoryBox is bound only when all four fills succeed, because an error in any
                ' earlier fill jumps past these lines.
                Me.CategoryBox.DataSource = CHARGEDTYPEREG
                Me.CategoryBox.DisplayMember = "ORGCODE"
                Me.CategoryBox.ValueMember = "COLLECTIONS_EXPENSESCODE"
            Catch ex As MySqlException
                'Display Errors from the Database in pop-up messages
                MsgBox("Error " & ex.Message)
            End Try
        Catch ex As MySqlException
            'Display Connection Errors from the Database
            MessageBox.Show("Error connecting to the server.  " & ex.Message)
        Finally
            ' The finally block runs after success and after either error message, so the
            ' connection is closed on every path.
            If myConnectionser.State <> ConnectionState.Closed Then
                myConnectionser.Close()
            End If
        End Try

        '== Update the Data Grid Table and Datasets Bind ====  
        '=============================================================  
        Me.RegNoTextBox.DataBindings.Add( _
         New System.Windows.Forms.Binding("text", PERSONNELREG, "REGNO"))
        ' Each binding needs its named column to exist in the table. Columns exist only if the
        ' matching Fill ran, so after a failed query these calls can throw.
        Me.OfficerNameTextBox.DataBindings.Add( _
       New System.Windows.Forms.Binding("text", PERSONNELREG, "ACCOUNTOFFICERNAME"))
        Me.PhysicalAddressTextBox.DataBindings.Add( _
        New System.Windows.Forms.Binding("text", PERSONNELREG, "PHYSICALADDRESS"))
        ' These two boxes follow ACCOUNTOFFICERREG, which is shown in OrdersGrid, so they track
        ' that grid's position rather than the personnel grid's.
        Me.NameTextBox.DataBindings.Add( _
        New System.Windows.Forms.Binding("text", ACCOUNTOFFICERREG, "REMITTANCEID"))
        Me.FilterTextBox.DataBindings.Add( _
       New System.Windows.Forms.Binding("text", ACCOUNTOFFICERREG, "PERSONID"))
        ' These three boxes follow COMMENTSREG, the transfer type 2 rows shown in ItemsGrid. For
        ' example, selecting the third row there shows that row's REGNO, REMITTANCEREFNO and
        ' BANKBRANCH.
        Me.EmailTextBox.DataBindings.Add( _
        New System.Windows.Forms.Binding("text", COMMENTSREG, "REGNO"))
        Me.AddressTextBox.DataBindings.Add( _
         New System.Windows.Forms.Binding("text", COMMENTSREG, "REMITTANCEREFNO"))
        Me.CityTextBox.DataBindings.Add( _
         New System.Windows.Forms.Binding("text", COMMENTSREG, "BANKBRANCH"))
        'Set the data sources for the datagrids  
        Me.CollectionsMaxSubccountSubledgerRegistration1.DataSource = PERSONNELREG
        ' Once a grid and its text boxes use the same table on this form, they share one
        ' CurrencyManager, and that shared manager is what keeps them on the same row.
        Me.OrdersGrid.DataSource = ACCOUNTOFFICERREG
        Me.ItemsGrid.DataSource = COMMENTSREG
        ' Like the combo boxes at the top, these two need at least one item. They run whether or
        ' not the database load succeeded.
        Me.ModeComboBox2.SelectedIndex = 0
        Me.CategoryComboBox.SelectedIndex = 0

    End Sub
End Class
End Namespace
