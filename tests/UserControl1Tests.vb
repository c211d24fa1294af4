Public Class UserControl1Tests

    'A UserControl1 on a shown Form, as a host program holds it.
    Private Shared Function Hosted() As UserControl1
        Dim form As New Form With {.ClientSize = New Size(1098, 574)}
        Dim panel As New UserControl1()
        form.Controls.Add(panel)
        form.Show()
        Return panel
    End Function

    Private Shared Function Painted(ByVal control As Control) As Bitmap
        Dim picture As New Bitmap(control.Width, control.Height)
        control.DrawToBitmap(picture, New Rectangle(Point.Empty, control.Size))
        Return picture
    End Function

    <Fact>
    Public Sub HostShowsThePanelThePartsLayOut()
        Dim panel As UserControl1 = Hosted()
        Assert.Equal("VL11", panel.lblKK1.Text)
        Assert.True(panel.lblKK1.Visible)
        Assert.Equal("Simulacia", panel.GroupBox1.Text)
        Assert.False(panel.GroupBox1.Visible)
        Assert.Same(panel.GroupBox1, panel.Button1.Parent)
        Assert.Equal("Start E1, VL", panel.Button1.Text)
        For i As Integer = 0 To 15
            Assert.Same(panel.GroupBox2, panel.Controls.Find("lblK" & i, True).Single().Parent)
        Next
    End Sub

    <Fact>
    Public Sub DisposingTheControlDisposesItsComponents()
        Dim panel As New UserControl1()
        Dim disposed As Boolean = False
        AddHandler panel.Timer1.Disposed, Sub() disposed = True
        panel.Dispose()
        Assert.True(disposed)
    End Sub

    <Fact>
    Public Sub PipeworkIsDrawnWhereTheDesignerPutsIt()
        Dim panel As UserControl1 = Hosted()
        Dim picture As Bitmap = Painted(panel.ShapeContainer1)
        'The designer sizes the container 1098 x 574; the font scales it, its shapes and the controls alike.
        Dim x As Double = panel.ShapeContainer1.Width / 1098, y As Double = panel.ShapeContainer1.Height / 574
        'LineShape74 runs from 528,363 to 338,363, 6 wide.
        Assert.Equal(Color.Gray.ToArgb(), picture.GetPixel(CInt(433 * x), CInt(363 * y)).ToArgb())
        'OvalShape13 is filled solid with DarkGray.
        Assert.Equal(Color.DarkGray.ToArgb(), picture.GetPixel(CInt(160 * x), CInt(422 * y)).ToArgb())
        'RectangleShape2 (488,371, 120 x 199) is opaque blue up to its far corner.
        Assert.Equal(Color.Blue.ToArgb(), picture.GetPixel(CInt(600 * x), CInt(562 * y)).ToArgb())
        'RectangleShape1 is hidden: its area keeps the container's back colour.
        Assert.Equal(panel.ShapeContainer1.BackColor.ToArgb(), picture.GetPixel(CInt(133 * x), CInt(113 * y)).ToArgb())
    End Sub

    <Fact>
    Public Sub EachGaugeShowsItsValue()
        Dim panel As UserControl1 = Hosted()
        Dim horizontal As Bitmap = Painted(panel.GaugeIndicatorP1)
        Assert.Equal(panel.GaugeIndicatorP1.ForeColorG.ToArgb(), horizontal.GetPixel(1, 5).ToArgb())
        Assert.Equal(panel.GaugeIndicatorP1.BackColorG.ToArgb(), horizontal.GetPixel(10, 5).ToArgb())
        Dim vertical As Bitmap = Painted(panel.gaugeVaha1)
        Assert.Equal(panel.gaugeVaha1.ForeColorG.ToArgb(), vertical.GetPixel(50, 101).ToArgb())
        Assert.Equal(panel.gaugeVaha1.BackColorG.ToArgb(), vertical.GetPixel(50, 2).ToArgb())
    End Sub

    <Fact>
    Public Sub PicturesAndValveIconsLoad()
        Dim panel As New UserControl1()
        Assert.NotNull(panel.picEtal2.BackgroundImage)
        Assert.NotNull(panel.picK11.Image)
        Assert.Equal({"ZATVH.ICO", "ZATVORC.ICO", "OTVORH.ICO", "OTVORV.ICO", "ZATVORH.ICO", "KOHUTPNE.ICO", "KOHUTMNE.ICO",
                      "CENET.ICO", "VENTILNE.ICO", "ETNET1.ICO", "ZATVV.ICO", "ARW02DN.ICO", "ARW02UP.ICO"},
                     panel.ImageList1.Images.Keys.Cast(Of String)())
    End Sub

End Class
