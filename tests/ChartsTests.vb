''' <summary>Tools > Informational Charts: a chart node loads its picture; Options zoom and turn it.</summary>
Public Class ChartsTests
    ''' <summary>
    ''' Enters chart mode, picks Heat Values and returns the main form's picture box.
    ''' </summary>
    Private Shared Function PickChart() As PictureBox
        ClickMenu("Informational Charts")
        PickNode("Heat Values")
        Return Main().pb1
    End Function

    <Fact>
    Public Sub Chart_node_loads_its_picture()
        ' Clearing the image first lets the NotNull check prove that the pick loaded the picture.
        Main().pb1.Image = Nothing
        Dim pb1 = PickChart()
        Assert.NotNull(pb1.Image)
        Assert.Equal(New Drawing.Size(64, 32), pb1.Size)
    End Sub

    <Fact>
    Public Sub Zoom_in_enlarges_the_picture()
        Dim pb1 = PickChart()
        PickNode("Zoom in")
        Assert.True(pb1.Width > 64 AndAlso pb1.Height > 32)
        PickNode("Zoom out")
        Assert.True(pb1.Width < 67)
    End Sub

    <Fact>
    Public Sub Rotate_clockwise_turns_the_picture()
        Dim pb1 = PickChart()
        PickNode("Rotate Clockwise")
        ' A clockwise turn swaps the sides, so both the bitmap and its box go from 64x32 to 32x64.
        Assert.Equal(New Drawing.Size(32, 64), pb1.Image.Size)
        Assert.Equal(New Drawing.Size(32, 64), pb1.Size)
    End Sub

    <Fact>
    Public Sub Open_file_cancelled_keeps_the_picture()
        Dim pb1 = PickChart()
        Dim before = pb1.Image
        ' Exactly one dialog must show, and afterwards the box must hold the very same Image
        ' object.
        Assert.Single(Dialogs(Sub() PickNode("Open File")))
        Assert.Same(before, pb1.Image)
    End Sub
End Class
