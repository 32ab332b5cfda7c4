' Binds the form to three stdcall exports of a native fan library; every string crosses as an ANSI
' C string and each call returns an Int32.
Imports System.Runtime.InteropServices
Public Partial Class Form1

    Dim sbInputData As New System.Text.StringBuilder

    <DllImport("EbmPapstFan.dll", EntryPoint:="SET_XML_PATH_PC", CharSet:=CharSet.Ansi, CallingConvention:=CallingConvention.StdCall)> _
    Public Shared Function SET_XML_PATH_PC(<MarshalAs(UnmanagedType.LPStr)> ByVal path_PAnsiChar As String) As Int32
    End Function

    <DllImport("EbmPapstFan.dll", EntryPoint:="GET_PRODUCTS_PC", CharSet:=CharSet.Ansi, CallingConvention:=CallingConvention.StdCall)> _
    Public Shared Function GET_PRODUCTS_PC(<MarshalAs(UnmanagedType.LPStr)> ByRef fanDescription As String) As Int32
    End Function

    <DllImport("EbmPapstFan.dll", EntryPoint:="GET_CCSI_DATA", CharSet:=CharSet.Ansi, CallingConvention:=CallingConvention.StdCall)> _
    Public Shared Function GET_CCSI_DATA(<MarshalAs(UnmanagedType.LPStr)> ByVal fanDescription As String, ByRef buffer As String) As Int32
    End Function


End Class
