Imports System.Drawing.Imaging
Imports System.Drawing.Printing
Public Class formPrint
    ''' <summary>
    ''' WithEvents lets Handles clauses in this class receive the print document's events.
    ''' </summary>
    Friend WithEvents printDoc As Printing.PrintDocument
    Friend PrintPreviewDialog1 As PrintPreviewDialog
    Friend PrintDialog1 As PrintDialog
    Friend i As Integer
    Friend bit As Bitmap
    Friend printGraphPreview As Boolean
End Class
