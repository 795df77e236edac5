' Stand-in for the event argument type of the Internet Explorer ActiveX browser (AxSHDocVw).
Namespace AxSHDocVw

    Public Class DWebBrowserEvents2_NewWindow2Event
        Public ppDisp As Object
        Public cancel As Boolean
    End Class

End Namespace
