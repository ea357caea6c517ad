Option Strict On
Option Explicit On 
Partial Public Class cmdNuevo
    Inherits System.Windows.Forms.PictureBox

    Public Sub New(ByVal Container As System.ComponentModel.IContainer)
        MyClass.New()

        'Required for Windows.Forms Class Composition Designer support
        Container.Add(Me)
    End Sub

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows.Forms Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
        Me.BackColor = Color.WhiteSmoke
        MyBase.BorderStyle = BorderStyle.FixedSingle
        ' ImageList exists only after InitializeComponent, so this must follow it; the stream
        ' needs at least two images, index 0 normal and index 1 hover.
        MyBase.Image = Me.ImageList.Images(0)
        MyBase.Size = New Size(25, 25)
        MyBase.TabStop = False
        MyBase.Visible = True
    End Sub

    Private Sub cmdNuevo_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseMove
        ' Fires on every move while inside; MouseLeave restores index 0.
        MyBase.Image = Me.ImageList.Images(1)
    End Sub

    Private Sub cmdNuevo_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.MouseLeave
        MyBase.Image = Me.ImageList.Images(0)
    End Sub
End Class
