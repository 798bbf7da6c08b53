Imports System.Net
Imports System.Threading

''' <summary>
''' Warms the site up after a publish: requests its pages in the background and lists what
''' answered, with the status, size and time of each.
''' </summary>
Public Class frmWarmup

    ' Pages requested below the site's URL.
    Private Shared ReadOnly WarmupPages() As String = {"/", "/util/dv.ashx/ci/json"}

    Private _silent As Boolean
    Private _shown As Boolean
    Private _worker As Thread
    Private ReadOnly _results As New List(Of String)

    ''' <summary>What each request gave, in order, once the warm-up has finished.</summary>
    Public ReadOnly Property Results As List(Of String)
        Get
            If _worker IsNot Nothing Then _worker.Join()
            Return _results
        End Get
    End Property

    ''' <summary>
    ''' Starts the requests to url's pages, as the given user when one is given (the company key
    ''' is not needed for them); silent closes the form when done.
    ''' </summary>
    Public Sub WarmupServer(ByVal url As String, ByVal user As String, ByVal pwHash As String, ByVal companyKey As String, ByVal silent As Boolean)
        _silent = silent
        Dim baseUrl As String = url.TrimEnd("/"c)
        _worker = New Thread(Sub() RunRequests(baseUrl, user, pwHash))
        _worker.IsBackground = True
        _worker.Name = "Warmup"
        _worker.Start()
    End Sub

    Private Sub RunRequests(ByVal baseUrl As String, ByVal user As String, ByVal pwHash As String)
        For Each page As String In WarmupPages
            Dim pageUrl As String = baseUrl & page
            Dim started As Date = Now
            Dim line As String
            Try
                Dim req As HttpWebRequest = CType(WebRequest.Create(pageUrl), HttpWebRequest)
                req.Timeout = 120000
                If Not String.IsNullOrEmpty(user) Then req.Credentials = New NetworkCredential(user, pwHash)
                Using resp As HttpWebResponse = CType(req.GetResponse(), HttpWebResponse)
                    Using rdr As New IO.StreamReader(resp.GetResponseStream())
                        line = String.Format("{0}: {1} {2}, {3} chars", pageUrl, CInt(resp.StatusCode), resp.StatusDescription, rdr.ReadToEnd().Length)
                    End Using
                End Using
            Catch ex As WebException When ex.Response IsNot Nothing
                Dim resp As HttpWebResponse = CType(ex.Response, HttpWebResponse)
                line = String.Format("{0}: {1} {2}", pageUrl, CInt(resp.StatusCode), resp.StatusDescription)
            Catch ex As Exception
                line = String.Format("{0}: no answer - {1}", pageUrl, ex.Message)
            End Try
            AddResult(String.Format("{0} ({1:F1}s)", line, Now.Subtract(started).TotalSeconds))
        Next
        AddResult("Warm-up finished")
        If _silent Then UI(Sub() Close())
    End Sub

    Private Sub AddResult(ByVal line As String)
        SyncLock _results
            _results.Add(line)
            If _shown Then UI(Sub() lbResults.Items.Add(line))
        End SyncLock
    End Sub

    ' Runs on the form's thread; until the form is shown only the results list is kept.
    Private Sub UI(ByVal action As Action)
        Try
            If IsHandleCreated AndAlso Not IsDisposed Then BeginInvoke(action)
        Catch ex As InvalidOperationException
        End Try
    End Sub

    Private Sub frmWarmup_Shown(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Shown
        SyncLock _results
            For Each line As String In _results
                lbResults.Items.Add(line)
            Next
            _shown = True
            If _silent AndAlso _results.Contains("Warm-up finished") Then BeginInvoke(New Action(AddressOf Close))
        End SyncLock
    End Sub

End Class
