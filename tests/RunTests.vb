''' <summary>
''' Run through the real Form1, with the stand-in for the emulator (stubs/bluemsx) copied into the start folder.
''' </summary>
Partial Public Class Form1Tests

    ''' <summary>
    ''' The tests expect the program that AvviaConEmulatore copies in to write the arguments it
    ''' received to this file, as one line ending in a line feed.
    ''' </summary>
    Private ReadOnly logEmulatore As String = Path.Combine(cartellaAvvio, "bluemsx.log")

    Private Function AvviaConEmulatore(ParamArray files() As String) As iMsx.Form1
        Dim form = Avvia(files)
        ' The program is copied only after Form1 has been built, since it is needed just when
        ' Button1 starts it.
        File.Copy(Path.Combine(CartellaTest(), "..", "stubs", "bluemsx"), Path.Combine(cartellaAvvio, "bluemsx"))
        Return form
    End Function

    ''' <summary>
    ''' CallerFilePath is filled in at compile time with this source file's path, so the stubs
    ''' folder is found beside the tests folder, whatever the current folder is.
    ''' </summary>
    Private Shared Function CartellaTest(<CallerFilePath> Optional file As String = "") As String
        Return Path.GetDirectoryName(file)
    End Function

    ''' <summary>Shell does not wait: waits up to ten seconds for the stand-in's line.</summary>
    Private Function LeggiLog() As String
        Dim fine = Now.AddSeconds(10)
        ' Waiting for the final line feed, not just for the file, avoids reading a line still
        ' being written; after ten seconds ReadAllText runs anyway.
        Do Until (File.Exists(logEmulatore) AndAlso File.ReadAllText(logEmulatore).EndsWith(vbLf)) OrElse Now > fine
            Threading.Thread.Sleep(50)
        Loop
        Return File.ReadAllText(logEmulatore)
    End Function

    <Fact>
    Public Sub Run_StartsTheEmulatorOnTheSelectedDisk_AndCloses()
        Dim form = AvviaConEmulatore("msx1/game.dsk")
        Controllo(form, "Botton1").PerformClick()
        Controllo(form, "Button1").PerformClick()
        ' The folder msx1 gives /machine msx, the .dsk extension gives /diskA, and the path is
        ' relative to the start folder, joined with a backslash.
        Assert.Equal("/machine msx /diskA msx1\game.dsk" & vbLf, LeggiLog())
        Assert.True(form.IsDisposed)
    End Sub

    <Fact>
    Public Sub Run_PassesRom1ForARom()
        Dim form = AvviaConEmulatore("msx2/gioco.rom")
        Controllo(form, "Botton2").PerformClick()
        Controllo(form, "Button1").PerformClick()
        Assert.Equal("/machine msx2 /rom1 msx2\gioco.rom" & vbLf, LeggiLog())
    End Sub

    <Fact>
    Public Sub Run_WithNothingSelected_StartsNothingAndCloses()
        Dim form = AvviaConEmulatore()
        Controllo(form, "Button1").PerformClick()
        Assert.True(form.IsDisposed)
        ' The pause gives a late-starting program time to write its log before the test checks
        ' that there is none.
        Threading.Thread.Sleep(1000)
        Assert.False(File.Exists(logEmulatore))
    End Sub

    <Fact>
    Public Sub Run_WithoutTheEmulator_SaysSoAndStaysOpen()
        Dim form = Avvia("msx1/game.dsk")
        Controllo(form, "Botton1").PerformClick()
        Dim avviso As Form = Nothing
        ' The message box blocks PerformClick; ticks run in its modal loop, so this handler finds
        ' the other open form, keeps it and closes it, and PerformClick returns.
        Dim timer As New Timer With {.Interval = 300}
        AddHandler timer.Tick, Sub()
                                   Dim finestra = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f IsNot form)
                                   If finestra IsNot Nothing Then avviso = finestra : finestra.Close()
                               End Sub
        timer.Start()
        Controllo(form, "Button1").PerformClick()
        timer.Stop()
        Assert.NotNull(avviso)
        Assert.False(form.IsDisposed)
        form.Close()
    End Sub

End Class
