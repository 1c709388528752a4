''' <summary>
''' Message dialog of the guard's screens. The caller sets the title, lblText and lblImage's
''' ImageIndex (0 to 4) and shows the buttons it needs; each button closes the dialog with its own
''' DialogResult (OK, Yes or No).
''' </summary>
Public Class frmMsgbox1

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'The five message pictures are blank placeholders.
        Dim intImage As Integer
        For intImage = 0 To 4
            ImageList1.Images.Add(New System.Drawing.Bitmap(32, 32))
        Next
    End Sub

End Class
