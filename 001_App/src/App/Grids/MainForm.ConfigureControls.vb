' Puts the main form into its starting state, then connects its input controls to the Records data
' source. First it sets which menu items are shown and which buttons can be clicked. Every listed
' item and button is switched on except FifteenthMenuItem, which is hidden, and PrimaryButton,
' which is disabled. Then it adds 187 simple Windows Forms bindings, one per row. Each binding
' names a control property and a member of Records using strings that the lookup tables imported
' from App.Lookup return for numeric keys. Every binding uses the same Records object, so all
' bound controls move together when the current position in Records changes, as long as they share
' one BindingContext.
Imports App.Lookup

Namespace App.Grids
Partial Public NotInheritable Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs as one pass with no parameters and no result: state settings first, bindings after. It
    ''' only adds to each control's DataBindings collection and never removes or clears anything, so
    ''' each extra run on the same form adds every binding again; it fits a single run per form
    ''' instance. Every named control must already exist when it runs, because reading DataBindings
    ''' or Enabled from a field that is still Nothing throws a NullReferenceException and stops the
    ''' method at that row.
    ''' </summary>
    Private Sub ConfigureControls()
        ' Visibility is assigned outright rather than toggled, so whatever these menu items were
        ' set to before this call is replaced. An item set visible here still only appears while
        ' the menu that holds it is shown.
        FileMenuItem.Visible = True
        ToolsMenuItem.Visible = True
        RecentMenuItem.Visible = True
        ClearMenuItem.Visible = True
        FirstMenuItem.Visible = True
        ' FifteenthMenuItem is the only menu item this method hides. Code that wants it shown must
        ' set Visible after this method has run, or this line hides it again.
        FifteenthMenuItem.Visible = False
        ' PrimaryButton is the one button left disabled. A disabled button raises no Click from
        ' user input and stays that way until other code sets Enabled back to True.
        PrimaryButton.Enabled = False
        ' Setting Enabled to True does not by itself let a button accept input. Windows Forms
        ' takes a control's effective enabled state from its parents too, so a button inside a
        ' disabled container stays unusable.
        ActionButton.Enabled = True
        CommandButton1.Enabled = True
        CommandButton2.Enabled = True
        BrowseButton.Enabled = True
        CommandButton3.Enabled = True
        CommandButton4.Enabled = True
        CommandButton5.Enabled = True
        CommandButton6.Enabled = True
        CommandButton7.Enabled = True
        CommandButton8.Enabled = True
        SaveButton.Enabled = True
        CancelButton.Enabled = True
        ResetButton.Enabled = True
        CloseButton.Enabled = True
        ExportButton.Enabled = True
        RefreshButton.Enabled = True
        ' Some buttons are assigned more than once in this block: CancelButton here and earlier,
        ' and RefreshButton, ApplyButton, CloseButton and SaveButton in other pairs. When the same
        ' property is set several times in sequence, only the last value counts. To change one of
        ' these buttons' starting state, edit every line that names it, or a later line will undo
        ' the change.
        CancelButton.Enabled = True
        ApplyButton.Enabled = True
        OkButton.Enabled = True
        EditButton.Enabled = True
        DeleteButton.Enabled = True
        RefreshButton.Enabled = True
        SubmitButton.Enabled = True
        CancelButton2.Enabled = True
        ApplyButton.Enabled = True
        CloseButton.Enabled = True
        SearchButton.Enabled = True
        ResetButton3.Enabled = True
        ApplyButton3.Enabled = True
        ConfirmButton.Enabled = True
        SaveButton.Enabled = True
        CancelButton.Enabled = True
        ApplyButton2.Enabled = True
        ' This is the last Enabled or Visible assignment. From here on the method only adds
        ' bindings, and none of the bound controls below is one of these buttons or menu items, so
        ' their state stays exactly as set above.
        ResetButton2.Enabled = True


        ' Each row builds a Binding from three arguments. The first GetString result names the
        ' property on the control. Records is the data source. The second GetString result names
        ' the data member inside Records whose value fills that property. Built with this
        ' constructor, the binding uses the default update mode, OnValidation, so an edit is
        ' written back to Records when the control validates. Formatting is off, so no format
        ' string is applied to the displayed value.
        FilterBox.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables3.GetString(393197340), Records, LookupTables3.GetString(393195867)))
        ' The Me. prefix here and on several later rows reaches the same field as the bare name.
        ' Me.NameBox and NameBox are the same control.
        Me.NameBox.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables2.GetString(393197344), Records, LookupTables2.GetString(393196675)))
        ' The lookup table changes on every row in a fixed cycle of five: LookupTables3, 2, 7, 5,
        ' 6. Each table is paired with its own first key: 393197340 for LookupTables3, 393197344
        ' for LookupTables2, 393197338 for LookupTables7, 393197330 for LookupTables5 and
        ' 393197342 for LookupTables6. Only the second key varies from row to row. A row's table
        ' and both of its keys belong together, because each key is looked up in that row's own
        ' table.
        Me.CodeBox.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables7.GetString(393197338), Records, LookupTables7.GetString(393196273)))
        NoteBox.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables5.GetString(393197330), Records, LookupTables5.GetString(393196769)))
        TertiaryTextBox.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables6.GetString(393197342), Records, LookupTables6.GetString(393195882)))
        ' This is the sixth row, so (6 - 1) mod 5 = 0 brings the cycle back to LookupTables3 with
        ' first key 393197340, the same pair as the first row at FilterBox. This row differs from
        ' FilterBox's row only in its control and in its data member key, 393195866 against
        ' 393195867.
        PriceTextBox.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables3.GetString(393197340), Records, LookupTables3.GetString(393195866)))
        TotalBox.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables2.GetString(393197344), Records, LookupTables2.GetString(393196740)))
        SizeBox.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables7.GetString(393197338), Records, LookupTables7.GetString(393196306)))
        PriceBox.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables5.GetString(393197330), Records, LookupTables5.GetString(393197241)))
        AddressTextBox.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables6.GetString(393197342), Records, LookupTables6.GetString(393196221)))
        ' All rows pass the same Records object, so Windows Forms gives them one shared
        ' CurrencyManager from the form's BindingContext. To show another item of Records, code
        ' changes BindingContext(Records).Position; every bound control then takes its value from
        ' the new current item. Setting the controls one by one does not do this.
        QuantityBox.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables3.GetString(393197340), Records, LookupTables3.GetString(393196759)))
        AddressBox.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables2.GetString(393197344), Records, LookupTables2.GetString(393197204)))
        PhoneBox.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables7.GetString(393197338), Records, LookupTables7.GetString(393196787)))
        TitleBox.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables5.GetString(393197330), Records, LookupTables5.GetString(393196161)))
        DateBox.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables6.GetString(393197342), Records, LookupTables6.GetString(393195881)))
        StatusBox.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables3.GetString(393197340), Records, LookupTables3.GetString(393195865)))
        EmailBox.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables2.GetString(393197344), Records, LookupTables2.GetString(393196347)))
        RegionBox.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables7.GetString(393197338), Records, LookupTables7.GetString(393195783)))
        ' A binding is checked against the control and Records once the control has a binding
        ' context. If a name returned by the lookup table is not a property of the control, or not
        ' a member of Records, Windows Forms throws an ArgumentException. If that happens while
        ' this method runs, nothing here catches it, so the rows after the failing one are never
        ' added.
        CityBox.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables5.GetString(393197330), Records, LookupTables5.GetString(393195847)))
        UserTextBox.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables6.GetString(393197342), Records, LookupTables6.GetString(393195880)))
        CountryBox.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables3.GetString(393197340), Records, LookupTables3.GetString(393195864)))
        ZipBox.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables2.GetString(393197344), Records, LookupTables2.GetString(393196346)))
        ReferenceBox.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables7.GetString(393197338), Records, LookupTables7.GetString(393196646)))
        KeywordBox.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables5.GetString(393197330), Records, LookupTables5.GetString(393195846)))
        LabelBox.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables6.GetString(393197342), Records, LookupTables6.GetString(393195887)))
        CommentBox.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables3.GetString(393197340), Records, LookupTables3.GetString(393195871)))
        SourceBox.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables2.GetString(393197344), Records, LookupTables2.GetString(393196676)))
        UserBox.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables7.GetString(393197338), Records, LookupTables7.GetString(393195839)))
        PasswordBox.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables5.GetString(393197330), Records, LookupTables5.GetString(393195845)))
        ConfirmBox.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables6.GetString(393197342), Records, LookupTables6.GetString(393196209)))
        FieldBox01.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables3.GetString(393197340), Records, LookupTables3.GetString(393196294)))
        FieldBox02.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables2.GetString(393197344), Records, LookupTables2.GetString(393195871)))
        ' Each Binding object lives in the DataBindings collection of its control. Dropping or
        ' replacing one means calling Remove or Clear on that collection. Assigning the bound
        ' property in code leaves the binding attached, and the next push from Records overwrites
        ' the assigned value.
        TextBox01.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables7.GetString(393197338), Records, LookupTables7.GetString(393196749)))
        TextBox02.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables5.GetString(393197330), Records, LookupTables5.GetString(393195776)))
        TextBox03.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables6.GetString(393197342), Records, LookupTables6.GetString(393196292)))
        TextBox04.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables3.GetString(393197340), Records, LookupTables3.GetString(393195870)))
        TextBox05.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables2.GetString(393197344), Records, LookupTables2.GetString(393196784)))
        TextBox06.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables7.GetString(393197338), Records, LookupTables7.GetString(393196624)))
        TextBox07.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables5.GetString(393197330), Records, LookupTables5.GetString(393196281)))
        TextBox08.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables6.GetString(393197342), Records, LookupTables6.GetString(393195886)))
        TextBox09.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables3.GetString(393197340), Records, LookupTables3.GetString(393195869)))
        TextBox10.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables2.GetString(393197344), Records, LookupTables2.GetString(393196668)))
        ' Binding order here follows the listed lines, not the numbers in the box names.
        ' TextBox18 is bound before TextBox11, and InputBox08 and 09 are bound well
        ' before InputBox01.
        TextBox18.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables7.GetString(393197338), Records, LookupTables7.GetString(393196748)))
        TextBox11.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables5.GetString(393197330), Records, LookupTables5.GetString(393195835)))
        TextBox12.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables6.GetString(393197342), Records, LookupTables6.GetString(393196345)))
        TextBox13.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables3.GetString(393197340), Records, LookupTables3.GetString(393195868)))
        TextBox14.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables2.GetString(393197344), Records, LookupTables2.GetString(393196779)))
        TextBox15.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables7.GetString(393197338), Records, LookupTables7.GetString(393196739)))
        TextBox16.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables5.GetString(393197330), Records, LookupTables5.GetString(393196454)))
        TextBox17.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables6.GetString(393197342), Records, LookupTables6.GetString(393195804)))
        ' Where a row sits changes nothing about how its control behaves once bound, because
        ' bindings on different controls don't affect each other. Position matters only for the
        ' cycle of tables and keys and for which rows stay unbound if an earlier row throws.
        InputBox08.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables3.GetString(393197340), Records, LookupTables3.GetString(393196378)))
        InputBox09.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables2.GetString(393197344), Records, LookupTables2.GetString(393196345)))
        MemoBox.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables7.GetString(393197338), Records, LookupTables7.GetString(393196272)))
        Slot02.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables5.GetString(393197330), Records, LookupTables5.GetString(393196633)))
        Slot03.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables6.GetString(393197342), Records, LookupTables6.GetString(393195885)))
        Slot04.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables3.GetString(393197340), Records, LookupTables3.GetString(393195859)))
        Slot05.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables2.GetString(393197344), Records, LookupTables2.GetString(393196799)))
        ' The rows from here to Slot16 mostly use the Me. prefix, with InputBox31 and EmailTextBox
        ' among them without it. Either form reaches the same control, so adding or dropping the
        ' prefix does not change behavior.
        Me.Slot07.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables7.GetString(393197338), Records, LookupTables7.GetString(393196402)))
        Me.Slot08.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables5.GetString(393197330), Records, LookupTables5.GetString(393195844)))
        Me.Slot09.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables6.GetString(393197342), Records, LookupTables6.GetString(393196213)))
        Me.Slot10.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables3.GetString(393197340), Records, LookupTables3.GetString(393196627)))
        Me.Slot11.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables2.GetString(393197344), Records, LookupTables2.GetString(393196344)))
        Me.Slot12.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables7.GetString(393197338), Records, LookupTables7.GetString(393196279)))
        Me.Slot13.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables5.GetString(393197330), Records, LookupTables5.GetString(393195788)))
        InputBox31.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables6.GetString(393197342), Records, LookupTables6.GetString(393195830)))
        Me.Slot14.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables3.GetString(393197340), Records, LookupTables3.GetString(393196624)))
        EmailTextBox.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables2.GetString(393197344), Records, LookupTables2.GetString(393196777)))
        Me.Slot15.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables7.GetString(393197338), Records, LookupTables7.GetString(393195819)))
        Me.Slot16.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables5.GetString(393197330), Records, LookupTables5.GetString(393196287)))
        Slot17.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables6.GetString(393197342), Records, LookupTables6.GetString(393196201)))
        NotesTextBox.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables3.GetString(393197340), Records, LookupTables3.GetString(393196235)))
        Slot18.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables2.GetString(393197344), Records, LookupTables2.GetString(393196351)))
        Slot19.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables7.GetString(393197338), Records, LookupTables7.GetString(393196278)))
        Slot20.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables5.GetString(393197330), Records, LookupTables5.GetString(393195963)))
        Slot21.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables6.GetString(393197342), Records, LookupTables6.GetString(393195818)))
        Slot22.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables3.GetString(393197340), Records, LookupTables3.GetString(393195858)))
        InputBox32.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables2.GetString(393197344), Records, LookupTables2.GetString(393196780)))
        Slot23.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables7.GetString(393197338), Records, LookupTables7.GetString(393195782)))
        Slot24.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables5.GetString(393197330), Records, LookupTables5.GetString(393196286)))
        TagsTextBox.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables6.GetString(393197342), Records, LookupTables6.GetString(393195789)))
        Slot25.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables3.GetString(393197340), Records, LookupTables3.GetString(393195857)))
        Slot26.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables2.GetString(393197344), Records, LookupTables2.GetString(393196350)))
        ' SearchTextBox is bound like every other row. A change to its bound property is written
        ' back to its Records member under the OnValidation rule, not kept only on the form.
        SearchTextBox.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables7.GetString(393197338), Records, LookupTables7.GetString(393196393)))
        Slot27.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables5.GetString(393197330), Records, LookupTables5.GetString(393195838)))
        Slot28.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables6.GetString(393197342), Records, LookupTables6.GetString(393195884)))
        Slot29.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables3.GetString(393197340), Records, LookupTables3.GetString(393196402)))
        Slot30.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables2.GetString(393197344), Records, LookupTables2.GetString(393196651)))
        Slot31.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables7.GetString(393197338), Records, LookupTables7.GetString(393195781)))
        Slot32.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables5.GetString(393197330), Records, LookupTables5.GetString(393195962)))
        Slot33.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables6.GetString(393197342), Records, LookupTables6.GetString(393196956)))
        Slot34.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables3.GetString(393197340), Records, LookupTables3.GetString(393196616)))
        Slot35.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables2.GetString(393197344), Records, LookupTables2.GetString(393196349)))
        Slot36.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables7.GetString(393197338), Records, LookupTables7.GetString(393196277)))
        Slot37.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables5.GetString(393197330), Records, LookupTables5.GetString(393196476)))
        Slot38.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables6.GetString(393197342), Records, LookupTables6.GetString(393195875)))
        ' This row is the 96th binding. (96 - 1) mod 5 = 0 selects LookupTables3 with first key
        ' 393197340, which is the pair the row uses, so the cycle holds across the whole list.
        InputBox01.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables3.GetString(393197340), Records, LookupTables3.GetString(393195856)))
        InputBox02.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables2.GetString(393197344), Records, LookupTables2.GetString(393196763)))
        InputBox03.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables7.GetString(393197338), Records, LookupTables7.GetString(393195780)))
        InputBox04.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables5.GetString(393197330), Records, LookupTables5.GetString(393195897)))
        InputBox05.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables6.GetString(393197342), Records, LookupTables6.GetString(393196342)))
        InputBox06.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables3.GetString(393197340), Records, LookupTables3.GetString(393196615)))
        InputBox07.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables2.GetString(393197344), Records, LookupTables2.GetString(393196348)))
        InputBox10.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables7.GetString(393197338), Records, LookupTables7.GetString(393196276)))
        InputBox11.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables5.GetString(393197330), Records, LookupTables5.GetString(393196617)))
        InputBox12.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables6.GetString(393197342), Records, LookupTables6.GetString(393195817)))
        InputBox13.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables3.GetString(393197340), Records, LookupTables3.GetString(393195896)))
        InputBox14.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables2.GetString(393197344), Records, LookupTables2.GetString(393196339)))
        InputBox15.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables7.GetString(393197338), Records, LookupTables7.GetString(393196609)))
        InputBox16.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables5.GetString(393197330), Records, LookupTables5.GetString(393196349)))
        InputBox17.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables6.GetString(393197342), Records, LookupTables6.GetString(393196402)))
        InputBox19.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables3.GetString(393197340), Records, LookupTables3.GetString(393196389)))
        InputBox20.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables2.GetString(393197344), Records, LookupTables2.GetString(393196653)))
        InputBox21.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables7.GetString(393197338), Records, LookupTables7.GetString(393196267)))
        NameTextBox.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables5.GetString(393197330), Records, LookupTables5.GetString(393195785)))
        InputBox22.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables6.GetString(393197342), Records, LookupTables6.GetString(393196407)))
        Me.InputBox23.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables3.GetString(393197340), Records, LookupTables3.GetString(393195802)))
        InputBox24.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables2.GetString(393197344), Records, LookupTables2.GetString(393196766)))
        InputBox25.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables7.GetString(393197338), Records, LookupTables7.GetString(393195899)))
        InputBox26.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables5.GetString(393197330), Records, LookupTables5.GetString(393195961)))
        InputBox27.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables6.GetString(393197342), Records, LookupTables6.GetString(393195874)))
        LogTextBox.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables3.GetString(393197340), Records, LookupTables3.GetString(393196392)))
        PrimaryTextBox.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables2.GetString(393197344), Records, LookupTables2.GetString(393196645)))
        SecondaryTextBox.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables7.GetString(393197338), Records, LookupTables7.GetString(393196266)))
        InputBox28.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables5.GetString(393197330), Records, LookupTables5.GetString(393196165)))
        InputBox29.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables6.GetString(393197342), Records, LookupTables6.GetString(393196398)))
        InputBox30.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables3.GetString(393197340), Records, LookupTables3.GetString(393195863)))
        PhoneTextBox.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables2.GetString(393197344), Records, LookupTables2.GetString(393196648)))
        ' None of the controls bound from here on is touched by the state settings at the top.
        ' Their Enabled and Visible values come from wherever they were set before this method
        ' runs.
        HostBox.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables7.GetString(393197338), Records, LookupTables7.GetString(393196612)))
        PortBox.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables5.GetString(393197330), Records, LookupTables5.GetString(393195877)))
        UserBox.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables6.GetString(393197342), Records, LookupTables6.GetString(393196329)))
        PasswordBox.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables3.GetString(393197340), Records, LookupTables3.GetString(393195902)))
        TimeoutBox.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables2.GetString(393197344), Records, LookupTables2.GetString(393196755)))
        CommentBox.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables7.GetString(393197338), Records, LookupTables7.GetString(393196729)))
        TitleBox.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables5.GetString(393197330), Records, LookupTables5.GetString(393195867)))
        NameBox.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables6.GetString(393197342), Records, LookupTables6.GetString(393195822)))
        BackupBox.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables3.GetString(393197340), Records, LookupTables3.GetString(393195900)))
        PathBox.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables2.GetString(393197344), Records, LookupTables2.GetString(393196337)))
        LimitBox.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables7.GetString(393197338), Records, LookupTables7.GetString(393196734)))
        OffsetBox.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables5.GetString(393197330), Records, LookupTables5.GetString(393195865)))
        SizeBox.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables6.GetString(393197342), Records, LookupTables6.GetString(393196323)))
        StyleBox.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables3.GetString(393197340), Records, LookupTables3.GetString(393195890)))
        FontBox.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables2.GetString(393197344), Records, LookupTables2.GetString(393196759)))
        ColorBox.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables7.GetString(393197338), Records, LookupTables7.GetString(393196723)))
        DepthBox.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables5.GetString(393197330), Records, LookupTables5.GetString(393195871)))
        HeightBox.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables6.GetString(393197342), Records, LookupTables6.GetString(393195811)))
        WidthBox.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables3.GetString(393197340), Records, LookupTables3.GetString(393195888)))
        NoteBox.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables2.GetString(393197344), Records, LookupTables2.GetString(393196336)))
        ' FieldBox01 and FieldBox02 are bound much earlier, just before TextBox01. The run that
        ' starts here continues to FieldBox14, pauses for SuffixBox through RetryBox, then resumes
        ' at FieldBox15 and runs in order to the end.
        FieldBox03.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables7.GetString(393197338), Records, LookupTables7.GetString(393196720)))
        FieldBox04.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables5.GetString(393197330), Records, LookupTables5.GetString(393195869)))
        FieldBox05.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables6.GetString(393197342), Records, LookupTables6.GetString(393196325)))
        FieldBox06.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables3.GetString(393197340), Records, LookupTables3.GetString(393195894)))
        FieldBox07.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables2.GetString(393197344), Records, LookupTables2.GetString(393196747)))
        FieldBox08.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables7.GetString(393197338), Records, LookupTables7.GetString(393196725)))
        FieldBox09.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables5.GetString(393197330), Records, LookupTables5.GetString(393195859)))
        FieldBox10.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables6.GetString(393197342), Records, LookupTables6.GetString(393195808)))
        FieldBox11.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables3.GetString(393197340), Records, LookupTables3.GetString(393195892)))
        FieldBox12.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables2.GetString(393197344), Records, LookupTables2.GetString(393196343)))
        FieldBox13.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables7.GetString(393197338), Records, LookupTables7.GetString(393196714)))
        FieldBox14.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables5.GetString(393197330), Records, LookupTables5.GetString(393195857)))
        SuffixBox.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables6.GetString(393197342), Records, LookupTables6.GetString(393196319)))
        PrefixBox.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables3.GetString(393197340), Records, LookupTables3.GetString(393195882)))
        FilterBox.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables2.GetString(393197344), Records, LookupTables2.GetString(393196751)))
        ModeBox.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables7.GetString(393197338), Records, LookupTables7.GetString(393196719)))
        LevelBox.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables5.GetString(393197330), Records, LookupTables5.GetString(393195863)))
        ScaleBox.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables6.GetString(393197342), Records, LookupTables6.GetString(393195813)))
        DelayBox.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables3.GetString(393197340), Records, LookupTables3.GetString(393195880)))
        RetryBox.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables2.GetString(393197344), Records, LookupTables2.GetString(393196342)))
        FieldBox15.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables7.GetString(393197338), Records, LookupTables7.GetString(393196716)))
        FieldBox16.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables5.GetString(393197330), Records, LookupTables5.GetString(393195861)))
        FieldBox17.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables6.GetString(393197342), Records, LookupTables6.GetString(393196305)))
        FieldBox18.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables3.GetString(393197340), Records, LookupTables3.GetString(393195886)))
        FieldBox19.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables2.GetString(393197344), Records, LookupTables2.GetString(393196739)))
        FieldBox20.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables7.GetString(393197338), Records, LookupTables7.GetString(393196705)))
        FieldBox21.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables5.GetString(393197330), Records, LookupTables5.GetString(393195851)))
        FieldBox22.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables6.GetString(393197342), Records, LookupTables6.GetString(393195802)))
        FieldBox23.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables3.GetString(393197340), Records, LookupTables3.GetString(393195884)))
        FieldBox24.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables2.GetString(393197344), Records, LookupTables2.GetString(393196341)))
        FieldBox25.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables7.GetString(393197338), Records, LookupTables7.GetString(393196710)))
        FieldBox26.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables5.GetString(393197330), Records, LookupTables5.GetString(393195849)))
        FieldBox27.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables6.GetString(393197342), Records, LookupTables6.GetString(393196299)))
        FieldBox28.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables3.GetString(393197340), Records, LookupTables3.GetString(393195874)))
        FieldBox29.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables2.GetString(393197344), Records, LookupTables2.GetString(393196743)))
        FieldBox30.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables7.GetString(393197338), Records, LookupTables7.GetString(393196699)))
        FieldBox31.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables5.GetString(393197330), Records, LookupTables5.GetString(393195855)))
        FieldBox32.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables6.GetString(393197342), Records, LookupTables6.GetString(393195807)))
        FieldBox33.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables3.GetString(393197340), Records, LookupTables3.GetString(393195873)))
        ' This is the 187th and last binding. (187 - 1) mod 5 = 1 picks the second table in the
        ' cycle, LookupTables2, with first key 393197344, which matches this row. A row added
        ' after it that keeps the cycle would use LookupTables7 with 393197338.
        FieldBox34.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables2.GetString(393197344), Records, LookupTables2.GetString(393196340)))
    End Sub
End Class
End Namespace
