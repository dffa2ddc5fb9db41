' Keeps a panel to print, an image, print flags and print dialog, preview and document objects.
' The setters only pass values on to these objects and never create them. PrintDocument and
' PrintDialog must be assigned before Landscape or FitToPage is set.
Option Explicit On
Option Strict On
Imports TXTextControl
Imports System.Drawing.Printing
Public Class printForm

    Friend formPanel As DevComponents.DotNetBar.PanelEx
    Friend FormImage As System.Drawing.Image
    Friend printing As Boolean
    Friend PrintDialog As System.Windows.Forms.PrintDialog
    Friend PrintPreviewDialog As System.Windows.Forms.PrintPreviewDialog
    Friend PrintDocument As System.Drawing.Printing.PrintDocument
    Friend pageCount As Boolean

    Public WriteOnly Property Form() As DevComponents.DotNetBar.PanelEx
        Set(ByVal value As DevComponents.DotNetBar.PanelEx)
            formPanel = value
        End Set
    End Property

    Public WriteOnly Property Landscape() As Boolean
        Set(ByVal value As Boolean)
            ' Because this writes the default page settings, it applies to every page unless a
            ' page event changes it.
            PrintDocument.DefaultPageSettings.Landscape = value
        End Set
    End Property

    Public WriteOnly Property FitToPage() As Boolean
        Set(ByVal value As Boolean)
            ' This selects the extended dialog style through UseEXDialog.
            PrintDialog.UseEXDialog = value
        End Set
    End Property

    ''' <summary>
    ''' BitBlt copies a pixel rectangle between device contexts, with dwRop as the raster operation.
    ''' SetLastError lets Marshal.GetLastWin32Error explain a False return.
    ''' </summary>
    <System.Runtime.InteropServices.DllImport("GDI32.DLL", EntryPoint:="BitBlt", CharSet:=System.Runtime.InteropServices.CharSet.Auto, SetLastError:=True)> _
    Private Shared Function BitBlt(ByVal hdcDest As IntPtr, ByVal nXDest As Integer, _
                              ByVal nYDest As Integer, ByVal nWidth As Integer, _
                              ByVal nHeight As Integer, ByVal hdcSrc As IntPtr, _
                              ByVal nXSrc As Integer, ByVal nYSrc As Integer, _
                              ByVal dwRop As Integer) As Boolean
    End Function

End Class
