Public Class ClickablePictureBox
    Inherits PictureBox

    ' Declare the custom event
    Public Event CellClicked As EventHandler

    Protected Overrides Sub OnClick(e As EventArgs)
        ' Base call runs ordinary Click handlers before CellClicked fires.
        MyBase.OnClick(e)

        ' Raise the custom event
        RaiseEvent CellClicked(Me, e)
    End Sub

End Class
