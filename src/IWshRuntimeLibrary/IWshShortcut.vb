' Declares the COM shortcut interface, mapping each property to its dispatch ID and marshalling
' strings as BSTRs; property changes reach the shortcut file only after Save.
Imports System.Runtime.InteropServices

Namespace Global.IWshRuntimeLibrary
    ''' <summary>
    ''' TypeIdentifier makes this declaration equivalent to the COM type with the same Guid;
    ''' DefaultMember makes FullName the default member.
    ''' </summary>
    <ComImport(), TypeIdentifier(), Reflection.DefaultMember("FullName"), Guid("F935DC23-1CF0-11D0-ADB9-00C04FD58A0B")> _
    Public Interface IWshShortcut
        <DispId(0)> _
        ReadOnly Property FullName() As <MarshalAs(UnmanagedType.BStr)> String
        <DispId(1000)> _
        Property Arguments() As <MarshalAs(UnmanagedType.BStr)> String
        <DispId(1001)> _
        Property Description() As <MarshalAs(UnmanagedType.BStr)> String
        <DispId(1003)> _
        Property IconLocation() As <MarshalAs(UnmanagedType.BStr)> String
        <DispId(1005)> _
        Property TargetPath() As <MarshalAs(UnmanagedType.BStr)> String
        <DispId(1006)> _
        Property WindowStyle() As Integer
        <DispId(1007)> _
        Property WorkingDirectory() As <MarshalAs(UnmanagedType.BStr)> String

        <DispId(2001)> _
        Sub Save()
    End Interface

End Namespace
