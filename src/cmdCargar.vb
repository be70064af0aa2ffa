''' <summary>
''' A 25-pixel bordered picture box that acts as a button, showing ImageList image 1 while the mouse
''' moves over it and image 0 otherwise.
''' </summary>
Public Class cmdCargar
    Inherits System.Windows.Forms.PictureBox

    Public Sub New(ByVal Container As System.ComponentModel.IContainer)
        ' MyClass.New runs this class's own parameterless constructor, so the styling is applied
        ' before the control is added to the container.
        MyClass.New()
        Container.Add(Me)
    End Sub

    Public Sub New()
        MyBase.New()
        InitializeComponent()
        BackColor = System.Drawing.Color.WhiteSmoke
        BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Image = ImageList.Images.Item(0)
        Size = New System.Drawing.Size(25, 25)
        TabStop = False
        Visible = True
    End Sub

    Private Sub cmdCargar_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseMove
        ' This is reassigned on every mouse-move event, not just on entry, and it needs ImageList
        ' to hold at least two images.
        Image = ImageList.Images.Item(1)
    End Sub

    Private Sub cmdCargar_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.MouseLeave
        Image = ImageList.Images.Item(0)
    End Sub
End Class
