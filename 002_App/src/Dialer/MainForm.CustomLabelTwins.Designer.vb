Namespace Dialer
Partial Friend NotInheritable Class MainForm
      Inherits System.Windows.Forms.Form

      Friend WithEvents _customLabel34 As System.Windows.Forms.Label
      Friend WithEvents _customLabel33 As System.Windows.Forms.Label
      Friend WithEvents _customLabel32 As System.Windows.Forms.Label
      Friend WithEvents _customLabel31 As System.Windows.Forms.Label
      Friend WithEvents _customLabel30 As System.Windows.Forms.Label
      Friend WithEvents _customLabel29 As System.Windows.Forms.Label
      Friend WithEvents _customLabel28 As System.Windows.Forms.Label
      Friend WithEvents _customLabel27 As System.Windows.Forms.Label
      Friend WithEvents _customLabel26 As System.Windows.Forms.Label
      Friend WithEvents _customLabel25 As System.Windows.Forms.Label
      Friend WithEvents _customLabel24 As System.Windows.Forms.Label
      Friend WithEvents _customLabel23 As System.Windows.Forms.Label
      Friend WithEvents _customLabel22 As System.Windows.Forms.Label
      Friend WithEvents _customLabel21 As System.Windows.Forms.Label
      Friend WithEvents _customLabel59 As System.Windows.Forms.Label
      Friend WithEvents _customLabel58 As System.Windows.Forms.Label
      Friend WithEvents _customLabel57 As System.Windows.Forms.Label
      Friend WithEvents _customLabel56 As System.Windows.Forms.Label
      Friend WithEvents _customLabel55 As System.Windows.Forms.Label
      Friend WithEvents _customLabel54 As System.Windows.Forms.Label
      Friend WithEvents _customLabel53 As System.Windows.Forms.Label
      Friend WithEvents _customLabel52 As System.Windows.Forms.Label
      Friend WithEvents _customLabel51 As System.Windows.Forms.Label
      Friend WithEvents _customLabel50 As System.Windows.Forms.Label
      Friend WithEvents _customLabel49 As System.Windows.Forms.Label
      Friend WithEvents _customLabel48 As System.Windows.Forms.Label
      Friend WithEvents _customLabel47 As System.Windows.Forms.Label
      Friend WithEvents _customLabel46 As System.Windows.Forms.Label

  End Class
End Namespace
