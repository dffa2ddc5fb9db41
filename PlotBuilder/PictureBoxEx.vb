' Groups a picture box, label, tooltip and saved label rectangle, plus a user32 import for
' releasing icon handles.
Imports System.Runtime.InteropServices


Public Class PictureBoxEx

    ''' <summary>
    ''' Frees a native icon handle; returns True when the handle was destroyed.
    ''' </summary>
    <DllImport("user32.dll")> Private Shared Function DestroyIcon(ByVal hIcon As System.IntPtr) As Boolean

    End Function
    Public WithEvents PB As myPictureBox

    Public WithEvents Lbl As myLabelX
    Public WithEvents STip As DevComponents.DotNetBar.SuperTooltip


    Friend PrevLabelSize As System.Drawing.Rectangle

End Class
