Namespace App.Forms2
Partial Public NotInheritable Class MainForm3
    Inherits Form
    ''' <summary>
    ''' Every box here is a WithEvents field with no initializer, so it holds Nothing until a
    ''' TextBox is assigned; any handler bound to it through a Handles clause starts receiving
    ''' events only once that assignment happens.
    ''' </summary>
    Friend WithEvents RecipientBox As TextBox
    Friend WithEvents EmailBox As TextBox
    Friend WithEvents PhoneBox As TextBox
    Friend WithEvents CountryBox As TextBox
    Friend WithEvents StreetBox As TextBox
    Friend WithEvents RegionBox As TextBox
    Friend WithEvents CommentBox As TextBox
    Friend WithEvents NotesBox As TextBox
    Friend WithEvents SubjectBox As TextBox
    Friend WithEvents BodyBox As TextBox
    ''' <summary>
    ''' Friend access lets any code in the same assembly read or replace these controls, not just
    ''' this form.
    ''' </summary>
    Friend WithEvents SearchTermBox As TextBox
    Friend WithEvents CodeBox As TextBox
    Friend WithEvents NicknameBox As TextBox
    Friend WithEvents PasswordBox As TextBox
    Friend WithEvents UserNameBox As TextBox
    Friend WithEvents DescriptionBox As TextBox
    Friend WithEvents ReferenceBox As TextBox
    Friend WithEvents TagBox As TextBox
    Friend WithEvents LocationBox As TextBox
    Friend WithEvents ErrorBox As TextBox
    Friend WithEvents HintBox As TextBox
    Friend WithEvents StatusBox As TextBox
    Friend WithEvents TotalBox As TextBox
    Friend WithEvents QuantityBox As TextBox
    Friend WithEvents PriceBox As TextBox
    ''' <summary>
    ''' DataGrid is the older Windows Forms grid, not DataGridView, so code here must use DataGrid
    ''' members and events.
    ''' </summary>
    Friend WithEvents ResultsGrid As DataGrid
    ''' <summary>
    ''' Assigning a new ListBox to this WithEvents field detaches Handles-based handlers from the
    ''' previous control and attaches them to the new one.
    ''' </summary>
    Friend WithEvents ItemsList As ListBox
End Class
End Namespace
