Imports System.Runtime.InteropServices

Namespace Global.IWshRuntimeLibrary
    ''' <summary>
    ''' The Windows Script Host shell object; as with IWshShortcut, the GUID and dispatch ID must
    ''' match its type library.
    ''' </summary>
    <ComImport(), TypeIdentifier(), Guid("41904400-BE18-11D3-A28B-00104BD35090")> _
    Public Interface WshShell
        <DispId(1002)> _
        Function CreateShortcut(<MarshalAs(UnmanagedType.BStr)> ByVal PathLink As String) As <MarshalAs(UnmanagedType.IDispatch)> Object
    End Interface

End Namespace
