Imports System.Text

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' This container holds designer-created components that are not controls. The
    ''' DesignerGenerated attribute marks the class as owned by the Windows Forms designer, which
    ''' rewrites these declarations when the form is edited there.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btn_Set_XML_Path_PC As System.Windows.Forms.Button
    Friend WithEvents TextBox_Status As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_DLL_Error_Code As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Pfad As System.Windows.Forms.TextBox

    'Declarations / Deklarationen:
    Dim errMessage As String
    ''' <summary>
    ''' These fields are declared without New, so they start as Nothing. Dim at class level makes
    ''' them Private to this class, but every part of the partial class can still see them.
    ''' </summary>
    Dim sbInputData As StringBuilder
    Dim clickedButtonGlobal As Button

    ''' <summary>
    ''' The path is converted with the system ANSI code page before the call, so folder names with
    ''' characters outside that code page do not reach the library unchanged. The entry point name,
    ''' the StdCall convention and the bitness of the process must match the export in
    ''' EbmPapstFan.dll. The DLL is first loaded when one of these functions is called, so a missing
    ''' file or entry point surfaces there as DllNotFoundException or EntryPointNotFoundException,
    ''' not at startup.
    ''' </summary>
    <System.Runtime.InteropServices.DllImport("EbmPapstFan.dll", EntryPoint:="SET_XML_PATH_PC", CallingConvention:=System.Runtime.InteropServices.CallingConvention.StdCall, CharSet:=System.Runtime.InteropServices.CharSet.Ansi)> _
    Public Shared Function SET_XML_PATH_PC(<System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.LPStr)> ByVal path_PAnsiChar As String) As Integer
    End Function
    ''' <summary>
    ''' Unlike the ByVal use in the GET_GRAPH functions, fanDescription is an in/out ANSI string
    ''' here, passed as a pointer to a char pointer. The library writes its text into the buffer the
    ''' caller filled, and on return the marshaler converts what is there and frees it. Nothing goes
    ''' in as a null pointer.
    ''' </summary>
    <System.Runtime.InteropServices.DllImport("EbmPapstFan.dll", EntryPoint:="GET_PRODUCTS_PC", CallingConvention:=System.Runtime.InteropServices.CallingConvention.StdCall, CharSet:=System.Runtime.InteropServices.CharSet.Ansi)> _
    Public Shared Function GET_PRODUCTS_PC(<System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.LPStr)> ByRef fanDescription As String) As Integer
    End Function
    ''' <summary>
    ''' Two string conventions meet in one call: fanDescription goes out as an ANSI char pointer,
    ''' while buffer, having no MarshalAs, is marshaled as a ByRef ANSI string, that is, a pointer to a
    ''' char pointer. Before the call the current buffer text is copied into native memory, and
    ''' Nothing is passed as a null pointer. After the call the marshaler reads the char pointer the
    ''' library left there as a null-terminated ANSI string and releases it with CoTaskMemFree, so
    ''' the library must hand back memory that this call can free. The Integer result is the only
    ''' status the managed side receives.
    ''' </summary>
    <System.Runtime.InteropServices.DllImport("EbmPapstFan.dll", EntryPoint:="GET_GRAPH_PFA_PC", CallingConvention:=System.Runtime.InteropServices.CallingConvention.StdCall, CharSet:=System.Runtime.InteropServices.CharSet.Ansi)> _
    Public Shared Function GET_GRAPH_PFA_PC(<System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.LPStr)> ByVal fanDescription As String, ByRef buffer As String) As Integer
    End Function
    ''' <summary>
    ''' Same contract as GET_GRAPH_PFA_PC: ANSI string in, ByRef ANSI string out, Integer result. Only
    ''' the entry point differs.
    ''' </summary>
    <System.Runtime.InteropServices.DllImport("EbmPapstFan.dll", EntryPoint:="GET_GRAPH_N_PC", CallingConvention:=System.Runtime.InteropServices.CallingConvention.StdCall, CharSet:=System.Runtime.InteropServices.CharSet.Ansi)> _
    Public Shared Function GET_GRAPH_N_PC(<System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.LPStr)> ByVal fanDescription As String, ByRef buffer As String) As Integer
    End Function
    ''' <summary>
    ''' Same marshaling and memory rules as GET_GRAPH_PFA_PC; the buffer is freed with CoTaskMemFree
    ''' after the call.
    ''' </summary>
    <System.Runtime.InteropServices.DllImport("EbmPapstFan.dll", EntryPoint:="GET_GRAPH_PT_PC", CallingConvention:=System.Runtime.InteropServices.CallingConvention.StdCall, CharSet:=System.Runtime.InteropServices.CharSet.Ansi)> _
    Public Shared Function GET_GRAPH_PT_PC(<System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.LPStr)> ByVal fanDescription As String, ByRef buffer As String) As Integer
    End Function
    ''' <summary>
    ''' Same contract as GET_GRAPH_PFA_PC; a Nothing buffer goes in as a null pointer.
    ''' </summary>
    <System.Runtime.InteropServices.DllImport("EbmPapstFan.dll", EntryPoint:="GET_GRAPH_ETA_PC", CallingConvention:=System.Runtime.InteropServices.CallingConvention.StdCall, CharSet:=System.Runtime.InteropServices.CharSet.Ansi)> _
    Public Shared Function GET_GRAPH_ETA_PC(<System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.LPStr)> ByVal fanDescription As String, ByRef buffer As String) As Integer
    End Function
    ''' <summary>
    ''' Same contract as GET_GRAPH_PFA_PC; only the entry point name differs.
    ''' </summary>
    <System.Runtime.InteropServices.DllImport("EbmPapstFan.dll", EntryPoint:="GET_GRAPH_POWER_PC", CallingConvention:=System.Runtime.InteropServices.CallingConvention.StdCall, CharSet:=System.Runtime.InteropServices.CharSet.Ansi)> _
    Public Shared Function GET_GRAPH_POWER_PC(<System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.LPStr)> ByVal fanDescription As String, ByRef buffer As String) As Integer
    End Function
    ''' <summary>
    ''' Same contract as GET_GRAPH_PFA_PC; the description is converted with the ANSI code page.
    ''' </summary>
    <System.Runtime.InteropServices.DllImport("EbmPapstFan.dll", EntryPoint:="GET_GRAPH_I_PC", CallingConvention:=System.Runtime.InteropServices.CallingConvention.StdCall, CharSet:=System.Runtime.InteropServices.CharSet.Ansi)> _
    Public Shared Function GET_GRAPH_I_PC(<System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.LPStr)> ByVal fanDescription As String, ByRef buffer As String) As Integer
    End Function
    ''' <summary>
    ''' Same contract as GET_GRAPH_PFA_PC; only the entry point name differs.
    ''' </summary>
    <System.Runtime.InteropServices.DllImport("EbmPapstFan.dll", EntryPoint:="GET_GRAPH_MD_PC", CallingConvention:=System.Runtime.InteropServices.CallingConvention.StdCall, CharSet:=System.Runtime.InteropServices.CharSet.Ansi)> _
    Public Shared Function GET_GRAPH_MD_PC(<System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.LPStr)> ByVal fanDescription As String, ByRef buffer As String) As Integer
    End Function
    ''' <summary>
    ''' Same contract as GET_GRAPH_PFA_PC; the returned text is copied before its native memory is
    ''' released.
    ''' </summary>
    <System.Runtime.InteropServices.DllImport("EbmPapstFan.dll", EntryPoint:="GET_GRAPH_META_PC", CallingConvention:=System.Runtime.InteropServices.CallingConvention.StdCall, CharSet:=System.Runtime.InteropServices.CharSet.Ansi)> _
    Public Shared Function GET_GRAPH_META_PC(<System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.LPStr)> ByVal fanDescription As String, ByRef buffer As String) As Integer
    End Function
    ''' <summary>
    ''' Same contract as GET_GRAPH_PFA_PC; only the entry point name differs.
    ''' </summary>
    <System.Runtime.InteropServices.DllImport("EbmPapstFan.dll", EntryPoint:="GET_GRAPH_SOUNDPRESSURE_PC", CallingConvention:=System.Runtime.InteropServices.CallingConvention.StdCall, CharSet:=System.Runtime.InteropServices.CharSet.Ansi)> _
    Public Shared Function GET_GRAPH_SOUNDPRESSURE_PC(<System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.LPStr)> ByVal fanDescription As String, ByRef buffer As String) As Integer
    End Function
    ''' <summary>
    ''' Same contract as GET_GRAPH_PFA_PC; only the entry point name differs.
    ''' </summary>
    <System.Runtime.InteropServices.DllImport("EbmPapstFan.dll", EntryPoint:="GET_GRAPH_SOUNDPOWER_PC", CallingConvention:=System.Runtime.InteropServices.CallingConvention.StdCall, CharSet:=System.Runtime.InteropServices.CharSet.Ansi)> _
    Public Shared Function GET_GRAPH_SOUNDPOWER_PC(<System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.LPStr)> ByVal fanDescription As String, ByRef buffer As String) As Integer
    End Function
    ''' <summary>
    ''' Same contract as GET_GRAPH_PFA_PC; only the entry point name differs.
    ''' </summary>
    <System.Runtime.InteropServices.DllImport("EbmPapstFan.dll", EntryPoint:="GET_GRAPH_RPM_PC", CallingConvention:=System.Runtime.InteropServices.CallingConvention.StdCall, CharSet:=System.Runtime.InteropServices.CharSet.Ansi)> _
    Public Shared Function GET_GRAPH_RPM_PC(<System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.LPStr)> ByVal fanDescription As String, ByRef buffer As String) As Integer
    End Function
    ''' <summary>
    ''' Same contract as GET_GRAPH_PFA_PC; only the entry point name differs.
    ''' </summary>
    <System.Runtime.InteropServices.DllImport("EbmPapstFan.dll", EntryPoint:="GET_GRAPH_SOUND_PC", CallingConvention:=System.Runtime.InteropServices.CallingConvention.StdCall, CharSet:=System.Runtime.InteropServices.CharSet.Ansi)> _
    Public Shared Function GET_GRAPH_SOUND_PC(<System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.LPStr)> ByVal fanDescription As String, ByRef buffer As String) As Integer
    End Function

End Class
