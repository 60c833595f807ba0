''' <summary>
''' Previews and their full-size overlays through the real Form1, with screenshots made by the test.
''' </summary>
Partial Public Class Form1Tests

    Private Sub Screenshot(nome As String, larghezza As Integer, altezza As Integer)
        Directory.CreateDirectory(Path.Combine(cartellaAvvio, "screenshots"))
        Using immagine As New Bitmap(larghezza, altezza)
            immagine.Save(Path.Combine(cartellaAvvio, "screenshots", nome), ImageFormat.Png)
        End Using
    End Sub

    ''' <summary>A PictureBox has no PerformClick: raises its Click as a mouse click does.</summary>
    Private Shared Sub Clicca(controllo As Control)
        ' The overridable OnClick is protected, so reflection calls it to raise Click on the
        ' form's own handlers, as a mouse click would.
        GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(controllo, {EventArgs.Empty})
    End Sub

    <Fact>
    Public Sub Previews_ShowTheScreenshots_AndEnlargeOnAClick()
        ' Both files are written before Avvia and named after game.dsk; their sizes differ so each
        ' preview can be matched to its file by size alone.
        Screenshot("game_0000.png", 10, 20)
        Screenshot("game_0001.png", 30, 40)
        Dim form = Avvia("msx1/game.dsk")
        Controllo(form, "Botton1").PerformClick()
        Assert.Equal(New Size(10, 20), Controllo(form, "PictureBox1").Image.Size)
        Assert.Equal(New Size(30, 40), Controllo(form, "PictureBox2").Image.Size)

        ' The test expects PictureBox4 to be the full-size overlay of the left preview and
        ' PictureBox3 that of the right one.
        Dim sinistra As PictureBox = Controllo(form, "PictureBox4")
        Clicca(Controllo(form, "PictureBox1"))
        Assert.True(sinistra.Visible)
        Assert.Equal(New Size(10, 20), sinistra.Image.Size)
        ' Clicking the overlay itself hides it again.
        Clicca(sinistra)
        Assert.False(sinistra.Visible)

        Dim destra As PictureBox = Controllo(form, "PictureBox3")
        Clicca(Controllo(form, "PictureBox2"))
        Assert.True(destra.Visible)
        Assert.Equal(New Size(30, 40), destra.Image.Size)
        Clicca(destra)
        Assert.False(destra.Visible)
        form.Close()
    End Sub

    <Fact>
    Public Sub Previews_WithoutScreenshots_KeepThePlaceholders()
        Dim form = Avvia("msx2/senza.dsk")
        ' The placeholder's size is read before the machine button is clicked, so it can be
        ' compared afterwards.
        Dim segnaposto = Controllo(form, "PictureBox1").Image.Size
        Controllo(form, "Botton2").PerformClick()
        ' Botton2 lists the msx2 folder, and its only image gets selected even though no
        ' screenshots folder exists.
        Assert.Equal("senza.dsk", Controllo(form, "ListBox1").SelectedItem)
        Assert.Equal(segnaposto, Controllo(form, "PictureBox1").Image.Size)
        Assert.Equal(segnaposto, Controllo(form, "PictureBox2").Image.Size)
        form.Close()
    End Sub

End Class
