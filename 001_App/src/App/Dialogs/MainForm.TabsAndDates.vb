' Declares the controls of a Windows Forms form: buttons, tabs, panels, menu items, timers, date
' pickers, option controls, combo boxes and a results grid. Option Strict Off permits implicit
' narrowing conversions and late binding in this file. Every field is WithEvents, so any method of
' the class can handle its events through a Handles clause. Friend makes the fields reachable from
' anywhere in the assembly.
Option Strict Off
Option Explicit On

Namespace App.Dialogs
Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents SaveButton As System.Windows.Forms.Button
    Friend WithEvents MainTabs As System.Windows.Forms.TabControl
    Friend WithEvents FirstTab As System.Windows.Forms.TabPage
    Friend WithEvents SecondTab As System.Windows.Forms.TabPage
    Friend WithEvents HeaderPanel As System.Windows.Forms.Panel
    Friend WithEvents FooterPanel As System.Windows.Forms.Panel
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents OpenMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents SaveMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents ExitMenuItem As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' Shadows hides the inherited Form.CancelButton property, so through MainForm this name means
    ''' the Button field. Assigning it does not set the form's Escape-key cancel button.
    ''' </summary>
    Friend Shadows WithEvents CancelButton As System.Windows.Forms.Button
    Friend WithEvents ResetButton As System.Windows.Forms.Button
    Friend WithEvents NameTextBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Windows Forms timers raise Tick on the UI thread, so handlers can touch controls directly.
    ''' </summary>
    Friend WithEvents RefreshTimer As System.Windows.Forms.Timer
    Friend WithEvents AutoSaveTimer As System.Windows.Forms.Timer
    Friend WithEvents SidePanel As System.Windows.Forms.Panel
    Friend WithEvents ContentPanel As System.Windows.Forms.Panel
    Friend WithEvents ToolbarPanel As System.Windows.Forms.Panel
    Friend WithEvents StartDatePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents DescriptionLabel As System.Windows.Forms.Label
    Friend WithEvents EndDatePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents OptionOneRadio As System.Windows.Forms.RadioButton
    Friend WithEvents DueDatePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents OptionTwoRadio As System.Windows.Forms.RadioButton
    Friend WithEvents EnableCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents VisibleCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents FilterComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents SortComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents CategoryComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents OptionsGroup As System.Windows.Forms.GroupBox
    Friend WithEvents ClearButton As System.Windows.Forms.Button
    Friend WithEvents ResultsGrid As System.Windows.Forms.DataGrid
End Class
End Namespace
