Namespace App.Ui
Public NotInheritable Class UpdaterForm

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Public Shared DownloadUrl As String
    Private FtpClient As DataEntryApp.EmptyMarker = New DataEntryApp.EmptyMarker()
    Private Sub Splash_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Timer1.Start()
        DownloadUrl = "http://updates.example/TemplateSync.mdb"
    End Sub
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Timer1.Stop()
        Label1.Text = "Upgrading Your System..."
        Timer2.Start()
    End Sub

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        Timer2.Stop()
        If (Me.CheckConnection()) Then
            Timer4.Start()
        Else
            Label1.Text = "Upgrading Your System With Harbor Ridge Resources..."
            ABORTTIMER.Start()
        End If
    End Sub
    Public Function CheckConnection() As Boolean
        Dim url As New Uri("http://www.google.com")
        Dim request As System.Net.WebRequest = System.Net.WebRequest.Create(url)
        Dim response As System.Net.WebResponse = Nothing
        Try
            response = request.GetResponse()
            response.Close()
            request = Nothing
            Return True
        Catch ex As Exception
            If response IsNot Nothing Then response.Close()
            request = Nothing
            Return False
        End Try
    End Function
    Private Sub ABORTTIMER_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ABORTTIMER.Tick
        ABORTTIMER.Stop()
        Me.Hide()
    End Sub

    Private Sub Timer4_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer4.Tick
        Timer4.Stop()
        Label1.Text = "Accessing Harbor Ridge Resources..."
        Timer5.Start()
    End Sub
    Private Sub Timer5_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer5.Tick
        Timer5.Stop()
        While (Me.DownloadFile(DownloadUrl, Me.ProgressBar1, Application.StartupPath & "\HarborRidge.mdb"))
            Label1.Text = "Analysing Your Version..."
            Timer3.Start()
            Exit Sub
        End While
    End Sub

    Public Function DownloadFile(ByVal StartUrl As String, ByVal ProgresBar As ProgressBar, ByVal StartDirectory As String) As Boolean
        Dim FileStream As New IO.FileStream(StartDirectory, IO.FileMode.Create)
        Dim readBuffer(999) As Byte
        Dim bytesRead As Integer
        Dim Request As System.Net.HttpWebRequest
        Dim Response As System.Net.HttpWebResponse
        Dim Stream As IO.Stream
        Dim iLength As Int64
        Try
            Request = CType(System.Net.WebRequest.Create(StartUrl), System.Net.HttpWebRequest)
            Response = CType(Request.GetResponse(), System.Net.HttpWebResponse)
            Stream = Request.GetResponse().GetResponseStream()
            iLength = Response.ContentLength()

            ProgresBar.Maximum = CInt(iLength)

            Do
                bytesRead = Stream.Read(readBuffer, 0, 1000)
                FileStream.Write(readBuffer, 0, bytesRead)

                If ProgresBar.Value + bytesRead <= ProgresBar.Maximum Then
                    ProgresBar.Value += bytesRead
                Else
                    ProgresBar.Value = ProgresBar.Maximum
                End If

            Loop Until bytesRead = 0

            ProgresBar.Value = ProgresBar.Maximum
            Stream.Close()
            FileStream.Close()

            Return True

        Catch ex As Exception
            MsgBox(Err.Description)
            Return False
        End Try

    End Function
    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        Timer3.Stop()
        Me.Hide()
        MessageBox.Show("Your System Was Updated With Harbor Ridge Resources. No Update Was Needed.", "Upgrade Successful", MessageBoxButtons.OK, MessageBoxIcon.Information)

    End Sub
End Class
End Namespace
