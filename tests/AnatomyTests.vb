''' <summary>
''' The pelvic anatomy diagram on the chart (Form52.2.vb): orientation and lengths.
''' </summary>
Public Class AnatomyTests

    <Fact>
    Public Sub RetrovertedUterusShowsItsImageAndLength()
        Dim chart = App.Forms.Form52
        chart.Uorient.Text = "Retroverted"
        chart.ulen.Value = 7
        Assert.Same(chart.retro.Image, chart.uterus.Image)
        Assert.Equal("7 cm", chart.ulength.Text)
    End Sub

End Class
