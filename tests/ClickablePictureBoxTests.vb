''' <summary>
''' Checks, through a subclass that exposes the protected OnClick, that one click runs the ordinary
''' Click handlers before CellClicked, and that CellClicked receives the same sender and event
''' arguments.
''' </summary>
Public Class ClickablePictureBoxTests

    Private Class TestBox
        Inherits EvteRa.ClickablePictureBox

        Public Sub ClickWith(e As EventArgs)
            OnClick(e)
        End Sub
    End Class

    <Fact>
    Public Sub ClickRunsClickHandlersThenCellClicked()
        Dim box As New TestBox()
        Dim args As New EventArgs()
        Dim seen As New List(Of String)
        AddHandler box.Click, Sub(s, e) seen.Add("Click")
        AddHandler box.CellClicked, Sub(s, e)
                                        Assert.Same(box, s)
                                        Assert.Same(args, e)
                                        seen.Add("CellClicked")
                                    End Sub
        box.ClickWith(args)
        ' The expected list fixes the order, so CellClicked must be recorded after Click.
        Assert.Equal({"Click", "CellClicked"}, seen)
    End Sub

End Class
