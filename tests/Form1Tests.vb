' Form1 legge la cartella corrente quando viene costruito: i test la cambiano, quindi non girano in parallelo.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the real Form1, shown, from a start folder that each test makes under the temp folder.
''' </summary>
Partial Public Class Form1Tests

    Private ReadOnly cartellaAvvio As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())

    ''' <summary>Makes the start folder with the given files (empty), then builds and shows Form1 there.</summary>
    Private Function Avvia(ParamArray files() As String) As iMsx.Form1
        Directory.CreateDirectory(cartellaAvvio)
        For Each nome In files
            Dim percorso = Path.Combine(cartellaAvvio, nome)
            Directory.CreateDirectory(Path.GetDirectoryName(percorso))
            File.WriteAllText(percorso, "")
        Next
        Directory.SetCurrentDirectory(cartellaAvvio)
        Dim form As New iMsx.Form1()
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    Private Shared Function Controllo(form As Form, nome As String) As Object
        Return form.Controls(nome)
    End Function

    <Fact>
    Public Sub Start_OpensWithItsResources()
        Dim form = Avvia()
        Assert.Equal("  iMsx", form.Text)
        Assert.NotNull(form.BackgroundImage)
        Assert.Equal(New Size(32, 32), form.Icon.Size)
        Assert.NotNull(Controllo(form, "PictureBox1").Image)
        Assert.NotNull(Controllo(form, "PictureBox2").Image)
        Assert.Equal(0, Controllo(form, "ListBox1").Items.Count)
        form.Close()
    End Sub

    <Fact>
    Public Sub MachineButton_ListsItsImagesOnly_AndAMissingFolderLeavesTheListEmpty()
        Dim form = Avvia("msx1/a.dsk", "msx1/b.rom", "msx1/notes.txt")
        Dim lista As ListBox = Controllo(form, "ListBox1")

        Controllo(form, "Botton1").PerformClick()
        Assert.Equal({"a.dsk", "b.rom"}, lista.Items.Cast(Of String)().OrderBy(Function(s) s))
        Assert.Equal(0, lista.SelectedIndex)
        Assert.Equal(Color.Yellow, Controllo(form, "TextBox1").ForeColor)
        Assert.Equal(Color.Gray, Controllo(form, "TextBox2").ForeColor)
        Assert.NotEqual(Controllo(form, "Botton1").Image.GetPixel(0, 0), Controllo(form, "Botton2").Image.GetPixel(0, 0))

        Controllo(form, "Botton4").PerformClick()
        Assert.Equal(0, lista.Items.Count)
        Assert.Equal(Color.Yellow, Controllo(form, "TextBox4").ForeColor)
        Assert.Equal(Color.Gray, Controllo(form, "TextBox1").ForeColor)
        form.Close()
    End Sub

    <Fact>
    Public Sub Exit_ClosesTheWindow()
        Dim form = Avvia()
        Controllo(form, "Button2").PerformClick()
        Assert.True(form.IsDisposed)
    End Sub

End Class
