' Stand-in for Internet Explorer's COM library (SHDocVw) and its ActiveX control (AxSHDocVw),
' which this machine cannot have. It is no browser: Navigate reads the local page, and printing it
' writes one line naming the page to standard output, as there is no printer here.

Namespace Global.SHDocVw

    Public Enum tagREADYSTATE
        READYSTATE_UNINITIALIZED = 0
        READYSTATE_LOADED = 2
        READYSTATE_COMPLETE = 4
    End Enum

    Public Enum OLECMDID
        OLECMDID_PRINT = 6
    End Enum

    Public Enum OLECMDF
        OLECMDF_SUPPORTED = 1
        OLECMDF_ENABLED = 2
    End Enum

    Public Enum OLECMDEXECOPT
        OLECMDEXECOPT_PROMPTUSER = 1
        OLECMDEXECOPT_DONTPROMPTUSER = 2
    End Enum

    ''' <summary>
    ''' The page a browser has loaded: its address and its text.
    ''' </summary>
    Public Class LoadedPage
        Public ReadOnly url As String
        Public ReadOnly html As String
        Public ReadOnly readyState As String = "complete"

        Public Sub New(ByVal sURL As String, ByVal sHTML As String)
            url = sURL
            html = sHTML
        End Sub
    End Class

    Public Class InternetExplorer
        Public Property Silent As Boolean
        Public Property Visible As Boolean
        Public ReadOnly Property ReadyState As tagREADYSTATE
        Public ReadOnly Property Document As Object

        ''' <summary>
        ''' Navigate loads the page before it returns, so the browser is never busy when asked.
        ''' </summary>
        Public ReadOnly Property Busy As Boolean
            Get
                Return False
            End Get
        End Property

        ''' <summary>
        ''' There is no browser window here, so there is no handle.
        ''' </summary>
        Public ReadOnly Property HWND As Integer
            Get
                Return 0
            End Get
        End Property

        ''' <summary>
        ''' Loads the page at once (local files only: there is no network here), so the page is
        ''' complete when Navigate returns. A page that cannot be read throws.
        ''' </summary>
        Public Sub Navigate(ByVal URL As String)
            Dim sHTML As String = System.IO.File.ReadAllText(URL)
            _Document = New LoadedPage(URL, sHTML)
            _ReadyState = tagREADYSTATE.READYSTATE_COMPLETE
        End Sub

        Public Function QueryStatusWB(ByVal cmdID As OLECMDID) As OLECMDF
            If Document Is Nothing Then Return OLECMDF.OLECMDF_SUPPORTED
            Return OLECMDF.OLECMDF_SUPPORTED Or OLECMDF.OLECMDF_ENABLED
        End Function

        ''' <summary>
        ''' Printing, with or without a prompt, writes one line naming the loaded page to standard
        ''' output.
        ''' </summary>
        Public Sub ExecWB(ByVal cmdID As OLECMDID, ByVal cmdexecopt As OLECMDEXECOPT, ByRef pvaIn As Object, ByRef pvaOut As Object)
            If cmdID = OLECMDID.OLECMDID_PRINT Then
                Console.WriteLine("Printed page: " & DirectCast(Document, LoadedPage).url)
            End If
        End Sub

        Public Sub Quit()
            _Document = Nothing
            _ReadyState = tagREADYSTATE.READYSTATE_UNINITIALIZED
        End Sub
    End Class

    Public Class InternetExplorerClass
        Inherits InternetExplorer
    End Class

End Namespace

Namespace Global.AxSHDocVw

    ''' <summary>
    ''' The browser control of a form: it hosts one SHDocVw browser and shows nothing.
    ''' </summary>
    Public Class AxWebBrowser
        Inherits System.Windows.Forms.Control
        Implements System.ComponentModel.ISupportInitialize

        Private ocx As New SHDocVw.InternetExplorerClass

        ' The designer sets it from the form's resources; nothing here reads it.
        Public Property OcxState As System.Windows.Forms.AxHost.State

        Public ReadOnly Property Busy As Boolean
            Get
                Return ocx.Busy
            End Get
        End Property

        Public ReadOnly Property ReadyState As SHDocVw.tagREADYSTATE
            Get
                Return ocx.ReadyState
            End Get
        End Property

        Public ReadOnly Property Document As Object
            Get
                Return ocx.Document
            End Get
        End Property

        Public Sub Navigate(ByVal URL As String)
            ocx.Navigate(URL)
        End Sub

        Public Function QueryStatusWB(ByVal cmdID As SHDocVw.OLECMDID) As SHDocVw.OLECMDF
            Return ocx.QueryStatusWB(cmdID)
        End Function

        Public Sub ExecWB(ByVal cmdID As SHDocVw.OLECMDID, ByVal cmdexecopt As SHDocVw.OLECMDEXECOPT, ByRef pvaIn As Object, ByRef pvaOut As Object)
            ocx.ExecWB(cmdID, cmdexecopt, pvaIn, pvaOut)
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
