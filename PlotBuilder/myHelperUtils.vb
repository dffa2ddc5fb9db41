Option Explicit On 
Option Strict Off
Imports System
Imports System.Collections
Imports System.Drawing.Drawing2D
Imports System.Windows.Forms
Imports System.Drawing.Printing
Imports System.Runtime.InteropServices
Imports TXTextControl.DocumentServer.PDF
Imports TXTextControl


Public Class helperUtils
    'bitblt copies the text rtf box verbatim and moves it somewhere else.
    'lpbitblt in VB is neat, but it leaves artifacts behind (even after zorder refresh/redraw)
    Private Declare Function BitBlt Lib "gdi32.dll" (ByVal hdcDest As IntPtr, ByVal nXDest As Integer, ByVal nYDest As Integer, ByVal nWidth As Integer, _
            ByVal nHeight As Integer, ByVal hdcSrc As IntPtr, ByVal nXSrc As Integer, ByVal nYSrc As Integer, _
            ByVal dwRop As Integer) As Boolean


End Class

'this was originally going to use to drag and drop images from object to object, but need another way.
Public Class myPictureBox
    Inherits PictureBox
    Public customReference As PictureBoxEx
End Class

'this was originally goingt o use to drag and drop images from object to object, but need another way.
Public Class myLabelX
    Inherits DevComponents.DotNetBar.LabelX
    Public CustomReference As PictureBoxEx
End Class

Public Class nodeSorter
    Implements IComparer
    Friend oTreeNode As TreeNode
    Friend sortProperty As String

    Public Function Compare(ByVal x As Object, ByVal y As Object) As Integer Implements IComparer.Compare
        Dim tx As TreeNode = CType(x, TreeNode)
        Dim ty As TreeNode = CType(y, TreeNode)
        Return Comparer.Default.Compare(CallByName(tx, sortProperty, CallType.Get), CallByName(ty, sortProperty, CallType.Get))
    End Function
End Class
