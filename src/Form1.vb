<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The window's width and height when a resize drag begins.
    ''' </summary>
    Dim formWidth As Integer    ' Nodig voor positie
    Dim formHeight As Integer
    ''' <summary>
    ''' As a Short this holds only -32768 to 32767, and a larger value assigned to it raises an
    ''' OverflowException.
    ''' </summary>
    Dim TabMem As Short         ' Nodig voor Lady


    Dim FontSizer As Integer    ' Nodig voor diversen

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents lblVALVOLIX As Label

End Class
