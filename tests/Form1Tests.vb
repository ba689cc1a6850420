''' <summary>
''' The jobs of Form1 and the rules they rest on, each through a shown Form1 and its real controls.
''' </summary>
Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance of the test class for each test, so every test gets its own
    ''' Form1, which Dispose closes afterwards.
    ''' </summary>
    Private ReadOnly f As New Form1()

    Public Sub New()
        ' The form is shown so that its controls get handles and its timers can tick;
        ' Button.PerformClick also does nothing while a button cannot be selected, which needs a
        ' visible form.
        f.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        f.Dispose()
    End Sub

    ''' <summary>A part of Form1 by its name: a WithEvents field of the designer or of Form1.vb.</summary>
    Private Function Teil(ByVal name As String) As Object
        ' VB compiles each WithEvents field into a property, so the lookup goes through
        ' GetProperty. An unknown name makes GetProperty return Nothing, and GetValue then throws.
        ' The result is Object, so callers reach Value, Visible or PerformClick by late binding.
        Return GetType(Form1).GetProperty(name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f, Nothing)
    End Function

    ''' <summary>
    ''' Clicks a button or menu item. A modal window that the click opens is handed to imFenster, or
    ''' else closed, from a timer. Returns that window's own strings (a message box's text), or Nothing.
    ''' </summary>
    Private Function Klicken(ByVal name As String, Optional ByVal imFenster As Action(Of Form) = Nothing) As String
        Dim gesehen As String = Nothing
        ' PerformClick does not return while a modal window runs its own message loop, and this
        ' timer ticks inside that loop on the UI thread.
        Dim t As New Timer With {.Interval = 50}
        AddHandler t.Tick, Sub()
                               ' The first open form whose Modal flag is set is taken to be the
                               ' window the click opened.
                               Dim w = Application.OpenForms.OfType(Of Form)().FirstOrDefault(Function(x) x.Modal)
                               If w Is Nothing Then Return
                               t.Stop()
                               ' The values of every non-public String instance field of the
                               ' window's type are joined with "|". Callers only check whether an
                               ' expected message is a substring of this text.
                               gesehen = String.Join("|", From x In w.GetType().GetFields(BindingFlags.NonPublic Or BindingFlags.Instance)
                                                          Where x.FieldType Is GetType(String) Select CStr(x.GetValue(w)))
                               ' When imFenster is given, it decides how the window ends; it must
                               ' close it, or PerformClick never returns.
                               If imFenster Is Nothing Then w.Close() Else imFenster(w)
                           End Sub
        t.Start()
        Try
            Teil(name).PerformClick()
        Finally
            ' The timer is disposed in Finally, so it also stops when the click throws or no
            ' window appeared.
            t.Dispose()
        End Try
        Return gesehen
    End Function

    ''' <summary>What the file dialog's OK does: takes the file and raises FileOk, then the dialog closes.</summary>
    Private Function DateiWaehlen(ByVal dialog As String, ByVal datei As String) As Action(Of Form)
        Return Sub(w)
                   Dim d As FileDialog = Teil(dialog)
                   ' FileName is set before FileOk is raised, because Form1's handler reads the
                   ' chosen file during that event.
                   d.FileName = datei
                   ' OnFileOk is protected, so it is invoked by reflection with a fresh,
                   ' uncancelled CancelEventArgs.
                   GetType(FileDialog).GetMethod("OnFileOk", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(d, {New System.ComponentModel.CancelEventArgs()})
                   w.Close()
               End Sub
    End Function

    ''' <summary>Runs the message loop for ms milliseconds, so that the form's timers tick.</summary>
    Private Shared Sub Pumpen(ByVal ms As Integer)
        Dim uhr = Stopwatch.StartNew()
        Do While uhr.ElapsedMilliseconds < ms
            ' DoEvents handles the queued timer messages. The 5 ms sleep keeps the loop from
            ' spinning, and the Stopwatch bounds the whole wait.
            Application.DoEvents()
            Threading.Thread.Sleep(5)
        Loop
    End Sub

    <Fact>
    Public Sub Start_OeffnetForm1MitBeidenBalkenAuf50UndDemSpielMenue()
        Dim gesehen As String = Nothing
        Dim t As New Timer With {.Interval = 50}
        AddHandler t.Tick, Sub()
                               ' The fixture's own form f is also open, so only a second Form1,
                               ' the one started by the entry point, counts.
                               Dim w = Application.OpenForms.OfType(Of Form1)().FirstOrDefault(Function(x) x IsNot f)
                               If w Is Nothing Then Return
                               t.Stop()
                               Dim spiel As ToolStripMenuItem = w.MainMenuStrip.Items(0)
                               gesehen = CType(w.Controls("laune"), ProgressBar).Value & " " & CType(w.Controls("gewicht"), ProgressBar).Value & " " & spiel.Text & ": " &
                                   String.Join(", ", From i In spiel.DropDownItems.OfType(Of ToolStripMenuItem)() Select i.Text)
                               w.Close()
                           End Sub
        t.Start()
        GetType(Form1).Assembly.EntryPoint.Invoke(Nothing, Nothing)
        t.Dispose()
        Assert.Equal("50 50 Spiel: Neu, Speichern, Laden, Versionsnummer drucken", gesehen)
    End Sub

    ''' <summary>
    ''' Each row gives the button, the starting laune and gewicht, the expected values afterwards
    ''' and the expected message. For example, essen at 50/50 gives 60/60 silently, but at laune 95
    ''' it reports "zu gut gelaunt", leaves laune at 95 and still raises gewicht to 60. diät at
    ''' 80/20 resets both bars to 50 with a message, and Neu resets them silently.
    ''' </summary>
    <Theory>
    <InlineData("essen", 50, 50, 60, 60, Nothing)>
    <InlineData("schule", 50, 50, 47, 50, Nothing)>
    <InlineData("simpsons", 50, 50, 49, 50, Nothing)>
    <InlineData("sport", 50, 50, 45, 50, Nothing)>
    <InlineData("lernen", 50, 50, 45, 50, Nothing)>
    <InlineData("schule", 2, 50, 2, 50, "Er ist zu mies gelaunt!")>
    <InlineData("simpsons", 0, 50, 0, 50, "Er ist zu mies gelaunt!")>
    <InlineData("sport", 4, 50, 4, 50, "Er ist zu mies gelaunt!")>
    <InlineData("lernen", 4, 50, 4, 50, "Er ist zu mies gelaunt!")>
    <InlineData("schwänzen", 50, 50, 55, 50, Nothing)>
    <InlineData("sims", 50, 50, 52, 50, Nothing)>
    <InlineData("charmed", 50, 50, 55, 50, Nothing)>
    <InlineData("essen", 95, 50, 95, 60, "Er ist zu gut gelaunt!")>
    <InlineData("essen", 50, 95, 60, 95, Nothing)>
    <InlineData("schwänzen", 96, 50, 96, 50, "Er ist zu gut gelaunt!")>
    <InlineData("sims", 99, 50, 99, 50, "Er ist zu gut gelaunt!")>
    <InlineData("charmed", 96, 50, 96, 50, "Er ist zu gut gelaunt!")>
    <InlineData("klo", 50, 50, 55, 49, Nothing)>
    <InlineData("baden", 50, 50, 53, 50, Nothing)>
    <InlineData("zähne", 50, 50, 48, 50, Nothing)>
    <InlineData("malen", 50, 50, 53, 52, Nothing)>
    <InlineData("waage", 50, 50, 44, 50, Nothing)>
    <InlineData("spiegel", 50, 50, 43, 50, Nothing)>
    <InlineData("aufwachen", 50, 50, 48, 50, Nothing)>
    <InlineData("aufgaben", 50, 50, 45, 50, Nothing)>
    <InlineData("schlafen", 50, 50, 54, 52, Nothing)>
    <InlineData("klo", 96, 0, 96, 0, "Er ist zu gut gelaunt!")>
    <InlineData("baden", 98, 50, 98, 50, "Er ist zu gut gelaunt!")>
    <InlineData("zähne", 1, 50, 1, 50, "Er ist zu mies gelaunt!")>
    <InlineData("malen", 98, 99, 98, 99, "Er ist zu gut gelaunt!")>
    <InlineData("waage", 5, 50, 5, 50, "Er ist zu mies gelaunt!")>
    <InlineData("spiegel", 6, 50, 6, 50, "Er ist zu mies gelaunt!")>
    <InlineData("aufwachen", 1, 50, 1, 50, "Er ist zu mies gelaunt!")>
    <InlineData("aufgaben", 4, 50, 4, 50, "Er ist zu mies gelaunt!")>
    <InlineData("schlafen", 97, 99, 97, 99, "Er ist zu gut gelaunt!")>
    <InlineData("diät", 80, 20, 50, 50, "Timo ist gestorben!")>
    <InlineData("NeuToolStripMenuItem", 80, 20, 50, 50, Nothing)>
    Public Sub Klick_AendertDieBalkenInnerhalbDerWaechterUndMeldet(ByVal knopf As String, ByVal laune As Integer, ByVal gewicht As Integer,
                                                               ByVal launeDanach As Integer, ByVal gewichtDanach As Integer, ByVal meldung As String)
        Teil("laune").Value = laune
        Teil("gewicht").Value = gewicht
        Dim gesehen = Klicken(knopf)
        ' A Nothing message means the click must open no modal window at all.
        If meldung Is Nothing Then Assert.Null(gesehen) Else Assert.Contains(meldung, gesehen)
        Assert.Equal(launeDanach, Teil("laune").Value)
        Assert.Equal(gewichtDanach, Teil("gewicht").Value)
    End Sub

    <Fact>
    Public Sub Speichern_SchreibtLauneDannGewicht()
        ' GetTempFileName creates an empty file, so the test only checks what Form1 writes into
        ' it.
        Dim datei = Path.GetTempFileName()
        Teil("laune").Value = 70
        Teil("gewicht").Value = 20
        Klicken("SpeichernToolStripMenuItem", DateiWaehlen("SaveFileDialog1", datei))
        ' Splitting on spaces and line breaks and dropping empty entries checks only the order,
        ' laune then gewicht, and not the separators.
        Assert.Equal({"70", "20"}, File.ReadAllText(datei).Split({" "c, ControlChars.Cr, ControlChars.Lf}, StringSplitOptions.RemoveEmptyEntries))
    End Sub

    <Fact>
    Public Sub Laden_SetztBeideBalkenAufDieGespeichertenWerte()
        Dim datei = Path.GetTempFileName()
        ' The extra spaces at the start, middle and end require the loader to cope with uneven
        ' spacing.
        File.WriteAllText(datei, " 70  20 ")
        Klicken("LadenToolStripMenuItem", DateiWaehlen("OpenFileDialog1", datei))
        Assert.Equal(70, Teil("laune").Value)
        Assert.Equal(20, Teil("gewicht").Value)
    End Sub

    <Fact>
    Public Sub Drucken_DrucktDieVersionszeile()
        ' The PDF is looked for in the PDF folder under the user profile.
        Dim ordner = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF")
        ' Only files written after this moment count, so older PDFs in the folder are ignored.
        Dim seit = DateTime.Now
        ' Setting DialogResult on a modal form closes it, which accepts the print dialog.
        Klicken("DruckenToolStripMenuItem", Sub(w) w.DialogResult = DialogResult.OK)
        Dim text = ""
        ' The loop polls at most 300 times with 100 ms pauses, about 30 seconds. A PDF whose text
        ' lacks the version yet is read again on the next pass.
        For i = 1 To 300
            Dim pdf = If(Directory.Exists(ordner), Directory.GetFiles(ordner).FirstOrDefault(Function(x) File.GetLastWriteTime(x) >= seit), Nothing)
            If pdf IsNot Nothing Then
                ' The "-" argument makes pdftotext write to standard output, which is read here.
                Dim p = Process.Start(New ProcessStartInfo("pdftotext", """" & pdf & """ -") With {.UseShellExecute = False, .RedirectStandardOutput = True})
                text = p.StandardOutput.ReadToEnd()
                p.WaitForExit()
                If text.Contains("1.002") Then Exit For
            End If
            Threading.Thread.Sleep(100)
        Next
        ' The pattern accepts either "Nr." or "№" before the version.
        Assert.Matches("MegaPoky XXL \(C\) 2006 MidaNex\. Versions (Nr\.|№): 1\.002", text)
    End Sub

    <Theory>
    <InlineData(50, 49)>
    <InlineData(0, 0)>
    Public Sub Timer1_SenktDieLauneAlle10SekundenBisAuf0(ByVal laune As Integer, ByVal danach As Integer)
        Teil("laune").Value = laune
        ' 11 seconds is a little more than one 10-second step, so a start of 50 ends at 49, while
        ' a start of 0 stays at 0.
        Pumpen(11000)
        Assert.Equal(danach, Teil("laune").Value)
    End Sub

    <Theory>
    <InlineData(50, 50, "PictureBox2")>
    <InlineData(60, 66, "PictureBox1")>
    <InlineData(70, 65, "PictureBox2")>
    <InlineData(30, 33, "PictureBox2")>
    <InlineData(50, 32, "PictureBox3")>
    Public Sub Timer2_ZeigtDasBildDerLaune(ByVal vorher As Integer, ByVal laune As Integer, ByVal bild As String)
        Teil("laune").Value = vorher
        ' The first value is pumped through Timer2 before the second one is set, so each row
        ' starts from its own earlier picture.
        Pumpen(200)
        Teil("laune").Value = laune
        Pumpen(200)
        ' Exactly the expected picture must be visible and the other two hidden. For example, 66
        ' after 60 shows PictureBox1, 65 after 70 shows PictureBox2, and 32 after 50 shows
        ' PictureBox3.
        For Each b In {"PictureBox1", "PictureBox2", "PictureBox3"}
            Assert.Equal(b = bild, Teil(b).Visible)
        Next
    End Sub
End Class
