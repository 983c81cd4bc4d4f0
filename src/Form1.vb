<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The position fields start at 0 until a value is stored, so reading them earlier gives the
    ''' top-left corner.
    ''' </summary>
    Dim formX As Integer    ' Nodig voor positie
    Dim formY As Integer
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
