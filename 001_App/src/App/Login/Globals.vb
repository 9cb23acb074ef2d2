Namespace App.Login
''' <summary>
''' Global values the App.Login windows compare with. DetailsForm (Button1_Click) opens
''' FileNumberForm when the picked column equals gsZZUpdateBillingStatusEventsOnCurrentPage; the
''' files give it no text, so it stays empty: no column picked.
''' </summary>
Friend Module Globals
    Friend gsZZUpdateBillingStatusEventsOnCurrentPage As String = ""
End Module
End Namespace
