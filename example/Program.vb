''' <summary>
''' Shows three ClickablePictureBox cells in one form and logs each cell's name when its CellClicked
''' event fires.
''' </summary>
Module Program

    Sub Main()
        Dim form As New Form With {.Text = "ClickablePictureBox cells"}
        For i = 0 To 2
            ' The x offset 10 + i * 90 puts the left edges at 10, 100 and 190, leaving 10-pixel
            ' gaps between the 80-pixel cells.
            Dim cell As New EvteRa.ClickablePictureBox With {
                .Name = "cell" & i, .BackColor = Drawing.Color.SteelBlue,
                .Bounds = New Drawing.Rectangle(10 + i * 90, 10, 80, 80)}
            AddHandler cell.CellClicked, Sub(s, e) Console.WriteLine("CellClicked: " & s.Name)
            form.Controls.Add(cell)
        Next
        Application.Run(form)
    End Sub

End Module
