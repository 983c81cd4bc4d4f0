Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents LB14 As Label
    Friend WithEvents LT0 As Label
    Friend WithEvents LT1 As Label
    Friend WithEvents LT2 As Label
    Friend WithEvents LT3 As Label
    Friend WithEvents LT4 As Label
    Friend WithEvents LM1 As Label
    Friend WithEvents LM0 As Label
    Friend WithEvents PM2 As PictureBox
    Friend WithEvents PM1 As PictureBox
    Friend WithEvents PM0 As PictureBox
    Friend WithEvents LM8 As Label
    Friend WithEvents PM8 As PictureBox
    Friend WithEvents LM7 As Label
    Friend WithEvents LM6 As Label
    Friend WithEvents LM5 As Label
    Friend WithEvents LM4 As Label
    Friend WithEvents LM3 As Label
    Friend WithEvents LM2 As Label
    Friend WithEvents PM6 As PictureBox
    Friend WithEvents PM5 As PictureBox
    Friend WithEvents PM4 As PictureBox
    Friend WithEvents PM3 As PictureBox
    Friend WithEvents PM7 As PictureBox
    Friend WithEvents imlMeasure As ImageList
    Friend WithEvents LB15 As Label
    Friend WithEvents PB15 As PictureBox
    Friend WithEvents lblP00 As Label
    Friend WithEvents lblP01 As Label
    Friend WithEvents lblP02 As Label
    Friend WithEvents lblP03 As Label
    Friend WithEvents lblP04 As Label
    Friend WithEvents lblP09 As Label
    Friend WithEvents lblP08 As Label
    Friend WithEvents lblP07 As Label
    Friend WithEvents lblP05 As Label
    Friend WithEvents lblP06 As Label
    Friend WithEvents Numb As DataGridViewTextBoxColumn
    Friend WithEvents Catg As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn71 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn72 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn73 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn74 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn75 As DataGridViewTextBoxColumn
    Friend WithEvents Ico As DataGridViewTextBoxColumn
    Friend WithEvents FontFlag As DataGridViewTextBoxColumn

    Public Enum MainColumn As Short
        Number = 0
        Category = 1
        Style = 2
        Tempo = 3
        Measure = 4
        Comment = 5
        Loc = 6
        Icon = 7
        Font = 8
    End Enum

    Public Enum ResultColumn As Short
        Style = 0
        Tempo = 1
        Measure = 2
        Comment = 3
        Location = 4
        Icon = 5
        Font = 6
    End Enum
End Class
