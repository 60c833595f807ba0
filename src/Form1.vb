' Lets the user pick one of four machine types, lists that machine's disk and ROM images, previews
' two screenshots of the selected image and starts the emulator on it. Each machine button sets
' tipo and cartella, fills ListBox1 from the matching subfolder of Mydir, then calls immagine,
' which selects the first entry and loads its screenshots. Button1_Click reads tipo, cartella and
' the selected entry, so a machine button must be pressed first to fill the list. Screenshots sit
' in Mydir\screenshots, named after the image without its extension plus _0000.png or _0001.png,
' and clicking a preview shows it in a larger box until that box is clicked.
Imports System.Collections.ObjectModel
Public Class Form1

    ' Variabili pubbliche 
    Public gioco As String
    ''' <summary>
    ''' Holds the full command line last passed to Shell.
    ''' </summary>
    Public vaigioco As String
    ''' <summary>
    ''' Machine switch with a trailing space; it stays Nothing until a machine button is pressed,
    ''' and Nothing concatenates as an empty string.
    ''' </summary>
    Public tipo As String
    ''' <summary>
    ''' Subfolder name relative to Mydir that prefixes the image path in the command; each machine
    ''' button sets it to the same folder it lists.
    ''' </summary>
    Public cartella As String
    ''' <summary>
    ''' CurDir is read once when the form is created, so image folders, screenshots and the emulator
    ''' are all found relative to the working directory at that moment, even if it changes later.
    ''' </summary>
    Dim Mydir As String = CurDir()

    ''' <summary>
    ''' The list stays empty here, since only a machine button fills it.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        PictureBox1.Image = My.Resources.MSX_0000
        PictureBox2.Image = My.Resources.MSX_0000
        PictureBox3.Visible = False
    End Sub

    Private Sub Botton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Botton1.Click
        tipo = "/machine msx "
        cartella = "msx1"
        Botton1.Image = My.Resources.pulsante_giu1
        Botton2.Image = My.Resources.pulsante_su1
        Botton3.Image = My.Resources.pulsante_su1
        Botton4.Image = My.Resources.pulsante_su1
        TextBox1.ForeColor = Color.Yellow
        TextBox2.ForeColor = Color.Gray
        TextBox3.ForeColor = Color.Gray
        TextBox4.ForeColor = Color.Gray
        immagines()

        ' Errors from here on, including those raised inside immagine, are skipped and resume at
        ' the next statement of this handler, so a missing msx1 folder does not stop it.
        On Error Resume Next
        PictureBox1.Image = My.Resources.MSX_0000
        PictureBox2.Image = My.Resources.MSX_0000
        ListBox1.Items.Clear()
        Dim strFullPath As String
        strFullPath = Mydir & "\msx1"
        Dim dirnames As ReadOnlyCollection(Of String)
        ' GetFiles returns full paths of top-level files matching either pattern; Windows matches
        ' wildcards without regard to case, so .DSK and .ROM names are listed too, and
        ' Button1_Click accepts both cases.
        dirnames = My.Computer.FileSystem.GetFiles _
            (strFullPath, FileIO.SearchOption.SearchTopLevelOnly, "*.dsk", "*.rom")

        Dim indice As Integer
        ' Skips the folder path plus its backslash: for C:\emu\msx1 (length 11) indice is 12, and
        ' C:\emu\msx1\game.rom (length 20) keeps its last 8 characters, game.rom.
        indice = Len(strFullPath) + 1
        Dim fileName As String
        Dim pathW As String
        For Each fileName In dirnames
            pathW = Microsoft.VisualBasic.Right(fileName, Len(fileName) - indice)
            ListBox1.Items.Add(pathW)
        Next fileName
        immagine()

    End Sub
    Private Sub botton2_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Botton2.Click
        ' Same steps as Botton1_Click, for the msx2 switch and folder.
        tipo = "/machine msx2 "
        cartella = "msx2"
        Botton1.Image = My.Resources.pulsante_su1
        Botton2.Image = My.Resources.pulsante_giu1
        Botton3.Image = My.Resources.pulsante_su1
        Botton4.Image = My.Resources.pulsante_su1
        TextBox1.ForeColor = Color.Gray
        TextBox2.ForeColor = Color.Yellow
        TextBox3.ForeColor = Color.Gray
        TextBox4.ForeColor = Color.Gray
        immagines()
        On Error Resume Next
        PictureBox1.Image = My.Resources.MSX_0000
        PictureBox2.Image = My.Resources.MSX_0000
        ListBox1.Items.Clear()
        Dim strFullPath As String
        strFullPath = Mydir & "\msx2"
        Dim dirnames As ReadOnlyCollection(Of String)
        dirnames = My.Computer.FileSystem.GetFiles _
            (strFullPath, FileIO.SearchOption.SearchTopLevelOnly, "*.dsk", "*.rom")

        Dim indice As Integer
        indice = Len(strFullPath) + 1
        Dim fileName As String
        Dim pathW As String
        For Each fileName In dirnames
            pathW = Microsoft.VisualBasic.Right(fileName, Len(fileName) - indice)
            ListBox1.Items.Add(pathW)
        Next fileName
        immagine()

    End Sub
    Private Sub Botton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Botton3.Click
        ' Same steps as Botton1_Click, for the msx2+ switch and folder.
        tipo = "/machine msx2+ "
        cartella = "msx2+"
        Botton1.Image = My.Resources.pulsante_su1
        Botton2.Image = My.Resources.pulsante_su1
        Botton3.Image = My.Resources.pulsante_giu1
        Botton4.Image = My.Resources.pulsante_su1
        TextBox1.ForeColor = Color.Gray
        TextBox2.ForeColor = Color.Gray
        TextBox3.ForeColor = Color.Yellow
        TextBox4.ForeColor = Color.Gray
        immagines()
        On Error Resume Next
        PictureBox1.Image = My.Resources.MSX_0000
        PictureBox2.Image = My.Resources.MSX_0000
        ListBox1.Items.Clear()
        Dim strFullPath As String
        strFullPath = Mydir & "\msx2+"
        Dim dirnames As ReadOnlyCollection(Of String)
        dirnames = My.Computer.FileSystem.GetFiles _
            (strFullPath, FileIO.SearchOption.SearchTopLevelOnly, "*.dsk", "*.rom")

        Dim indice As Integer
        indice = Len(strFullPath) + 1
        Dim fileName As String
        Dim pathW As String
        For Each fileName In dirnames
            pathW = Microsoft.VisualBasic.Right(fileName, Len(fileName) - indice)
            ListBox1.Items.Add(pathW)
        Next fileName
        immagine()

    End Sub
    Private Sub Botton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Botton4.Click
        ' The folder name turbo differs from the machine switch turbo-R, so the two strings are
        ' set separately.
        tipo = "/machine turbo-R "
        cartella = "turbo"
        Botton1.Image = My.Resources.pulsante_su1
        Botton2.Image = My.Resources.pulsante_su1
        Botton3.Image = My.Resources.pulsante_su1
        Botton4.Image = My.Resources.pulsante_giu1
        TextBox1.ForeColor = Color.Gray
        TextBox2.ForeColor = Color.Gray
        TextBox3.ForeColor = Color.Gray
        TextBox4.ForeColor = Color.Yellow
        immagines()
        On Error Resume Next
        PictureBox1.Image = My.Resources.MSX_0000
        PictureBox2.Image = My.Resources.MSX_0000
        ListBox1.Items.Clear()
        Dim strFullPath As String
        strFullPath = Mydir & "\turbo"
        Dim dirnames As ReadOnlyCollection(Of String)
        dirnames = My.Computer.FileSystem.GetFiles _
            (strFullPath, FileIO.SearchOption.SearchTopLevelOnly, "*.dsk", "*.rom")

        Dim indice As Integer
        indice = Len(strFullPath) + 1
        Dim fileName As String
        Dim pathW As String
        For Each fileName In dirnames
            pathW = Microsoft.VisualBasic.Right(fileName, Len(fileName) - indice)
            ListBox1.Items.Add(pathW)
        Next fileName

        immagine()

    End Sub

    Private Sub Button2_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Button2.Image = My.Resources.pulsante_giu1
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        TextBox6.ForeColor = Color.Yellow
        On Error GoTo errore
        ' Assigns the public field; with nothing selected it is Nothing, Right then returns an
        ' empty string, no case matches and the form still closes without launching.
        gioco = ListBox1.SelectedItem
        Dim estensione As String
        estensione = Microsoft.VisualBasic.Right(gioco, 3)
        ' Matching is case-sensitive, so only all-lower or all-upper extensions launch, and a name
        ' ending in .Rom or .Dsk falls through.
        Select Case estensione
            Case "dsk"
                ' Builds, spacing aside, Mydir\bluemsx /machine msx /diskA "msx1\game.dsk". The
                ' image path is relative to cartella and quoted so a name with spaces stays one
                ' argument.
                vaigioco = Mydir & "\bluemsx " & tipo & " /diskA """ & cartella & "\" & gioco & """"
                Shell(vaigioco, AppWinStyle.NormalFocus)
            Case "DSK"
                vaigioco = Mydir & "\bluemsx " & tipo & " /diskA  """ & cartella & "\" & gioco & """"
                Shell(vaigioco, AppWinStyle.NormalFocus)
            Case "rom"
                ' ROM images go to the /rom1 switch instead of /diskA, with the same quoted path
                ' relative to cartella.
                vaigioco = Mydir & "\bluemsx " & tipo & " /rom1  """ & cartella & "\" & gioco & """"
                Shell(vaigioco, AppWinStyle.NormalFocus)
            Case "ROM"
                vaigioco = Mydir & "\bluemsx " & tipo & " /rom1  """ & cartella & "\" & gioco & """"
                Shell(vaigioco, AppWinStyle.NormalFocus)
        End Select
        ' The launcher closes whether or not a case matched, unless the emulator fails to start,
        ' and Shell does not wait for the emulator.
        Me.Close()
        Exit Sub
errore:
        ' Reached when a statement above raises, for example when Shell cannot find bluemsx under
        ' Mydir; the error text is shown in a critical message box.
        MsgBox(Err.Description, MsgBoxStyle.Critical)
    End Sub

    ''' <summary>
    ''' Resets both small previews to the placeholder; the machine buttons call it before refilling
    ''' the list.
    ''' </summary>
    Public Sub immagines()
        PictureBox1.Image = My.Resources.MSX_0000
        PictureBox2.Image = My.Resources.MSX_0000
    End Sub

    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        ' PictureBox3 gets the placeholder first, so if the _0001 file is missing the skipped
        ' FromFile leaves the placeholder, and the box is shown either way.
        On Error Resume Next
        PictureBox3.Image = My.Resources.MSX_0000

        Dim giocoIMG As String
        Dim nomegioco As String
        ' This local shadows the public field, so previews never change the gioco field.
        Dim gioco As String

        gioco = ListBox1.SelectedItem
        Dim lunghezza As Integer
        ' Drops the four-character extension: game.rom has length 8, so lunghezza is 4 and the
        ' file is game_0001.png; with no selection the length is negative, Left raises and the
        ' error is skipped.
        lunghezza = Len(gioco) - 4
        nomegioco = Microsoft.VisualBasic.Left(gioco, lunghezza)
        giocoIMG = nomegioco & "_0001.png"
        PictureBox3.Image = System.Drawing.Image.FromFile(IO.Path.Combine(Mydir, "screenshots", giocoIMG))
        PictureBox3.Visible = True

    End Sub

    Private Sub PictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3.Click
        PictureBox3.Visible = False
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        ' Mirror of PictureBox2_Click for the first screenshot, shown in PictureBox4.
        On Error Resume Next
        PictureBox4.Image = My.Resources.MSX_0000

        Dim giocoIMG As String
        Dim nomegioco As String
        Dim gioco As String

        gioco = ListBox1.SelectedItem
        Dim lunghezza As Integer
        lunghezza = Len(gioco) - 4
        nomegioco = Microsoft.VisualBasic.Left(gioco, lunghezza)
        giocoIMG = nomegioco & "_0000.png"
        PictureBox4.Image = System.Drawing.Image.FromFile(IO.Path.Combine(Mydir, "screenshots", giocoIMG))
        PictureBox4.Visible = True
    End Sub

    Private Sub PictureBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox4.Click
        PictureBox4.Visible = False
    End Sub
    '   Carica immagine solo selezionando immagine senza inserire

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged

        ' Runs on user selection and also when immagine sets SelectedIndex; a failed FromFile
        ' leaves that box's previous image in place.
        On Error Resume Next
        Dim giocoIMG1 As String
        Dim giocoIMG2 As String
        Dim nomegioco As String
        Dim gioco As String

        gioco = ListBox1.SelectedItem
        Dim lunghezza As Integer
        lunghezza = Len(gioco) - 4
        nomegioco = Microsoft.VisualBasic.Left(gioco, lunghezza)
        giocoIMG1 = nomegioco & "_0000.png"
        giocoIMG2 = nomegioco & "_0001.png"
        PictureBox1.Image = System.Drawing.Image.FromFile(IO.Path.Combine(Mydir, "screenshots", giocoIMG1))
        PictureBox2.Image = System.Drawing.Image.FromFile(IO.Path.Combine(Mydir, "screenshots", giocoIMG2))
        ' Copies the same Image references into the large boxes, so they match the small previews
        ' until a click reloads them.
        PictureBox4.Image = PictureBox1.Image
        PictureBox3.Image = PictureBox2.Image
    End Sub

    Public Sub immagine()
        ListBox1.Select()
        ' This raises SelectedIndexChanged, which already loads the screenshots and fills the
        ' large boxes, and the loads below repeat it for the small previews. On an empty list the
        ' assignment raises, and because immagine has no handler of its own the error returns to
        ' the calling button's On Error Resume Next.
        ListBox1.SelectedIndex = 0 'sceglio il primo gioco
        Dim giocoIMG1 As String
        Dim giocoIMG2 As String
        Dim nomegioco As String
        Dim gioco As String

        gioco = ListBox1.SelectedItem
        Dim lunghezza As Integer
        lunghezza = Len(gioco) - 4
        nomegioco = Microsoft.VisualBasic.Left(gioco, lunghezza)
        giocoIMG1 = nomegioco & "_0000.png"
        giocoIMG2 = nomegioco & "_0001.png"
        PictureBox1.Image = System.Drawing.Image.FromFile(IO.Path.Combine(Mydir, "screenshots", giocoIMG1))
        PictureBox2.Image = System.Drawing.Image.FromFile(IO.Path.Combine(Mydir, "screenshots", giocoIMG2))
    End Sub

End Class
