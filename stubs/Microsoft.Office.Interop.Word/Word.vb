' Stand-in for Microsoft.Office.Interop.Word, written from the program's callers (the mail merge
' letters). Word is a host program and no package does its mail merge: the stand-in keeps the
' documents opened and the merge's destination, and Execute fails saying so, so the callers' Catch
' runs.
Namespace Microsoft.Office.Interop.Word

    Public Enum WdMailMergeDestination
        wdSendToNewDocument = 0
        wdSendToPrinter = 1
    End Enum

    Public Class Application
        Private ReadOnly _documents As New Documents()
        Private ReadOnly _selection As New Selection()

        Public Property Visible As Boolean

        Public ReadOnly Property Documents As Documents
            Get
                Return _documents
            End Get
        End Property

        ''' <summary>The document opened last.</summary>
        Public ReadOnly Property ActiveDocument As Document
            Get
                If _documents.Opened.Count = 0 Then Throw New System.Runtime.InteropServices.COMException("No document is open.")
                Return _documents.Opened(_documents.Opened.Count - 1)
            End Get
        End Property

        Public ReadOnly Property Selection As Selection
            Get
                Return _selection
            End Get
        End Property

        ''' <summary>Ends this Word session: its documents are closed.</summary>
        Public Sub Quit(Optional ByVal SaveChanges As Object = Nothing)
            _documents.Opened.Clear()
        End Sub
    End Class

    Public Class Documents
        Friend ReadOnly Opened As New List(Of Document)

        Public Function Open(ByVal fileName As Object) As Document
            Dim path As String = CStr(fileName)
            If Not System.IO.File.Exists(path) Then Throw New System.IO.FileNotFoundException("The document was not found.", path)
            Dim doc As New Document()
            Opened.Add(doc)
            Return doc
        End Function
    End Class

    Public Class Document
        Private ReadOnly _mailMerge As New MailMerge()

        Public ReadOnly Property MailMerge As MailMerge
            Get
                Return _mailMerge
            End Get
        End Property

        Public Sub [Select]()
        End Sub

        Public Sub Close(Optional ByVal SaveChanges As Object = Nothing)
        End Sub
    End Class

    Public Class MailMerge
        Public Property Destination As WdMailMergeDestination

        ''' <summary>Names the merge's data source; no merge runs here, so nothing reads it.</summary>
        Public Sub OpenDataSource(ByVal Name As String, Optional ByVal Connection As Object = Nothing, Optional ByVal SQLStatement As Object = Nothing, Optional ByVal SQLStatement1 As Object = Nothing)
        End Sub

        ''' <summary>Fails: a mail merge needs Microsoft Word, which is not here.</summary>
        Public Sub Execute()
            Throw New System.Runtime.InteropServices.COMException("The mail merge needs Microsoft Word, which is not installed here.")
        End Sub
    End Class

    Public Class Selection
    End Class

End Namespace
