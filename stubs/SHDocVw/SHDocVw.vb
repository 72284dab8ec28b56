' Stand-in for SHDocVw, the interop assembly of Internet Explorer's type library (a Windows COM
' component that these machines and NuGet lack). It holds only what NBC.vb calls. The interface
' is IE's own IWebBrowser2 dispatch interface, so the same cast works where IE exists.
Imports System.Runtime.InteropServices

Namespace SHDocVw

    Public Enum OLECMDID
        OLECMDID_OPTICAL_ZOOM = 63
    End Enum

    Public Enum OLECMDEXECOPT
        OLECMDEXECOPT_DODEFAULT = 0
    End Enum

    <ComImport(), Guid("D30C1661-CDAF-11D0-8A3E-00C04FC9E26E"), InterfaceType(ComInterfaceType.InterfaceIsIDispatch)> _
    Public Interface IWebBrowser2
        <DispId(502)> _
        Sub ExecWB(ByVal cmdID As OLECMDID, ByVal cmdexecopt As OLECMDEXECOPT, ByRef pvaIn As Object, ByRef pvaOut As Object)
    End Interface

End Namespace
