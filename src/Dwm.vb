Imports System.Runtime.InteropServices

''' <summary>
''' The Desktop Window Manager's calls and structure that the glass frame needs (dwmapi.dll, Windows
''' Vista and later).
''' </summary>
Public Module Dwm

    ''' <summary>The margins of a window's frame, in the native structure's order.</summary>
    <StructLayout(LayoutKind.Sequential)>
    Public Structure MARGINS
        Public cxLeftWidth As Integer
        Public cxRightWidth As Integer
        Public cyTopHeight As Integer
        Public cyBottomHeight As Integer
    End Structure

    ''' <summary>Tells whether desktop composition is on; returns an HRESULT, zero on success.</summary>
    <DllImport("dwmapi.dll")>
    Public Function DwmIsCompositionEnabled(ByRef enabled As Boolean) As Integer
    End Function

End Module
