Namespace Dialer
Partial Friend NotInheritable Class MainForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents ScrollTimer As System.Windows.Forms.Timer
    Friend WithEvents RepeatTimer As System.Windows.Forms.Timer
    Friend WithEvents NameBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TitleBox As System.Windows.Forms.TextBox
    Friend WithEvents PathBox As System.Windows.Forms.TextBox
    Friend WithEvents SearchBox2 As System.Windows.Forms.TextBox
    Friend WithEvents CountBox As System.Windows.Forms.TextBox
    Friend WithEvents NoteBox3 As System.Windows.Forms.TextBox
    Friend WithEvents StatusLabel5 As System.Windows.Forms.Label
    Friend WithEvents HintLabel3 As System.Windows.Forms.Label
    Friend WithEvents DetailBox As System.Windows.Forms.TextBox
    Friend WithEvents ExtraBox As System.Windows.Forms.TextBox
    Friend WithEvents LeftBox As System.Windows.Forms.TextBox
    Friend WithEvents RightBox As System.Windows.Forms.TextBox
    Friend WithEvents TopBox As System.Windows.Forms.TextBox
    Friend WithEvents BottomBox As System.Windows.Forms.TextBox
    Friend WithEvents PrevButton2 As VbPowerPack.ImageButton
    Friend WithEvents NextButton2 As VbPowerPack.ImageButton
    Friend WithEvents FilterBox2 As System.Windows.Forms.TextBox
    Friend WithEvents ResultLabel As System.Windows.Forms.Label
    Friend WithEvents ValueBox As System.Windows.Forms.TextBox
    Friend WithEvents ModeBox As System.Windows.Forms.TextBox
    Friend WithEvents SourceBox As System.Windows.Forms.TextBox
    Friend WithEvents ListPanel As System.Windows.Forms.Panel
    Friend WithEvents TrackList As System.Windows.Forms.ListBox
    Friend WithEvents VolumeBox As System.Windows.Forms.TextBox
    Friend WithEvents TimeBox As System.Windows.Forms.TextBox
    Friend WithEvents ArtistBox As System.Windows.Forms.TextBox
    Friend WithEvents AlbumBox As System.Windows.Forms.TextBox
    Friend WithEvents GenreBox As System.Windows.Forms.TextBox
    Friend WithEvents YearBox As System.Windows.Forms.TextBox
    Friend WithEvents ArtPanel As System.Windows.Forms.Panel
    Friend WithEvents CommentBox As System.Windows.Forms.TextBox
    Friend WithEvents RatingBox As System.Windows.Forms.TextBox
    Friend WithEvents LyricsBox As System.Windows.Forms.TextBox
    Friend WithEvents QueueBox As System.Windows.Forms.TextBox
End Class
End Namespace
