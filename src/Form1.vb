''' <summary>
''' Simulates a character's mood and weight, held in two controls named laune and gewicht, which
''' button clicks raise or lower by fixed steps. Each guarded step keeps both values between 0 and
''' 100, and a refused mood step shows a warning box instead. Timer1 drains the mood by one per
''' tick, and Timer2 reads the mood to show one of three stacked pictures. The menu resets both
''' values to 50, saves them to a file and loads them back in the same order, and prints one page of
''' fixed text through docToPrint.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' Because it is declared WithEvents, its PrintPage event reaches document_PrintPage. The print
    ''' menu hands it to PrintDialog1 before printing.
    ''' </summary>
    Dim WithEvents docToPrint As New System.Drawing.Printing.PrintDocument

    Private Sub NumericUpDown1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub gewicht_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles gewicht.Click

    End Sub

    Private Sub essen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles essen.Click
        ' Each rising guard is the largest value the step can start from without passing 100. Here
        ' 90 + 10 = 100 is allowed, but 91 would give 101, so the click shows a message instead.
        If laune.Value < 91 Then
            laune.Value = laune.Value + 10
        Else
            MsgBox("Er ist zu gut gelaunt!")
        End If
        ' Weight rises with no message. From 91 upward the meal still changes the mood but adds no
        ' weight.
        If gewicht.Value < 91 Then
            gewicht.Value = gewicht.Value + 10
        End If
    End Sub

    Private Sub schule_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles schule.Click
        ' Falling steps use the mirror rule. From 3, subtracting 3 gives 0, which is allowed. From
        ' 2 it would give -1, so any value of 2 or less only shows the message.
        If laune.Value > 2 Then
            laune.Value = laune.Value - 3
        Else
            MsgBox("Er ist zu mies gelaunt!")
        End If
    End Sub

    Private Sub simpsons_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles simpsons.Click
        If laune.Value > 0 Then
            laune.Value = laune.Value - 1
        Else
            MsgBox("Er ist zu mies gelaunt!")
        End If
    End Sub

    Private Sub diät_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles diät.Click
        ' Sets the same 50/50 values as the new-game menu, then shows a critical message, so this
        ' button ends the run by resetting the game.
        laune.Value = 50
        gewicht.Value = 50
        MsgBox("Timo ist gestorben!", MsgBoxStyle.Critical)

    End Sub

    Private Sub ToolStripTextBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub schwänzen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles schwänzen.Click
        If laune.Value < 96 Then
            laune.Value = laune.Value + 5
        Else
            MsgBox("Er ist zu gut gelaunt!")
        End If
    End Sub

    Private Sub sims_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sims.Click
        If laune.Value < 99 Then
            laune.Value = laune.Value + 2
        Else
            MsgBox("Er ist zu gut gelaunt!")
        End If
    End Sub

    Private Sub sport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sport.Click
        If laune.Value > 4 Then
            laune.Value = laune.Value - 5
        Else
            MsgBox("Er ist zu mies gelaunt!")
        End If
    End Sub

    Private Sub charmed_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles charmed.Click
        If laune.Value < 96 Then
            laune.Value = laune.Value + 5
        Else
            MsgBox("Er ist zu gut gelaunt!")
        End If
    End Sub

    Private Sub lernen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lernen.Click
        If laune.Value > 4 Then
            laune.Value = laune.Value - 5
        Else
            MsgBox("Er ist zu mies gelaunt!")
        End If
    End Sub

    Private Sub SpielToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpielToolStripMenuItem.Click

    End Sub

    Private Sub NeuToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NeuToolStripMenuItem.Click
        ' Starting state for a new game; the diet button uses the same values.
        laune.Value = 50
        gewicht.Value = 50
    End Sub

    Private Sub SpeichernToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpeichernToolStripMenuItem.Click
        ' Only prepares and opens the dialog. The file is written in SaveFileDialog1_FileOk, which
        ' runs only when the user confirms a name, so cancelling writes nothing. The relative
        ' folder is resolved against the current working directory.
        SaveFileDialog1.InitialDirectory = "saves\"
        SaveFileDialog1.Filter = "MegaPoky XXL Speicherungen (*.mpsav)|*.mpsav"
        SaveFileDialog1.FilterIndex = 2
        SaveFileDialog1.RestoreDirectory = True
        SaveFileDialog1.ShowDialog()
    End Sub

    Private Sub LadenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LadenToolStripMenuItem.Click
        ' Loading likewise happens in OpenFileDialog1_FileOk, only after the user confirms a file.
        OpenFileDialog1.InitialDirectory = "saves\"
        OpenFileDialog1.Filter = "MegaPoky XXL Speicherungen (*.mpsav)|*.mpsav"
        OpenFileDialog1.FilterIndex = 2
        OpenFileDialog1.RestoreDirectory = True
        OpenFileDialog1.ShowDialog()
    End Sub

    Private Sub SaveFileDialog1_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles SaveFileDialog1.FileOk
        ' Writes the mood first and the weight second. The load handler reads them in this same
        ' order, so the two handlers must change together.
        FileOpen(1, SaveFileDialog1.FileName, OpenMode.Output)
        Print(1, laune.Value)
        Print(1, gewicht.Value)
        ' Frees file number 1, which the load handler opens under the same number.
        FileClose(1)

    End Sub

    Private Sub OpenFileDialog1_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog1.FileOk
        Dim dieLaune, dasGewicht As Object
        FileOpen(1, OpenFileDialog1.FileName, OpenMode.Input)
        ' Input fills the two untyped variables in file order: mood, then weight.
        Input(1, dieLaune)
        Input(1, dasGewicht)
        FileClose(1)
        ' CInt converts the read values to integers. They are assigned directly, without the step
        ' guards the buttons use.
        laune.Value = CInt(dieLaune)
        gewicht.Value = CInt(dasGewicht)


    End Sub

    Private Sub DruckenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DruckenToolStripMenuItem.Click
        Dim ergebnis As DialogResult

        PrintDialog1.AllowSomePages = True
        PrintDialog1.ShowHelp = True
        ' Attaching docToPrint lets the printer chosen in the dialog apply to it before Print
        ' runs.
        PrintDialog1.Document = docToPrint
        ergebnis = PrintDialog1.ShowDialog()
        ' Printing starts only on OK. Print then raises PrintPage for the page.
        If ergebnis = DialogResult.OK Then
            docToPrint.Print()
        End If

    End Sub


    Private Sub document_PrintPage(ByVal sender As Object, _
    ByVal e As System.Drawing.Printing.PrintPageEventArgs) _
    Handles docToPrint.PrintPage
        Dim strContent As String
        Dim fntTypeFace As System.Drawing.Font
        strContent = "MegaPoky XXL (C) 2006 MidaNex. Versions Nr.: 1.002"
        fntTypeFace = New System.Drawing.Font("Arial", 12, FontStyle.Regular)
        ' e.HasMorePages is never set, so exactly one page is printed, with the fixed text at
        ' position 10,10.
        e.Graphics.DrawString(strContent, _
        fntTypeFace, Brushes.Black, 10, 10)

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Mood falls by one per tick and stops at 0. Unlike the buttons, it gives no message at
        ' the floor.
        If laune.Value > 0 Then
            laune.Value = laune.Value - 1
        End If

    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' From 96 upward the mood is left alone with a message, but the weight step below still runs,
    ''' because the two checks are independent.
    ''' </summary>
    Private Sub klo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles klo.Click
        If laune.Value < 96 Then
            laune.Value = laune.Value + 5
        Else
            MsgBox("Er ist zu gut gelaunt!")
        End If
        ' Weight drops by one and stops at 0.
        If gewicht.Value > 0 Then
            gewicht.Value = gewicht.Value - 1
        End If
    End Sub

    Private Sub baden_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles baden.Click
        If laune.Value < 98 Then
            laune.Value = laune.Value + 3
        Else
            MsgBox("Er ist zu gut gelaunt!")
        End If
    End Sub

    Private Sub zähne_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles zähne.Click
        If laune.Value > 1 Then
            laune.Value = laune.Value - 2
        Else
            MsgBox("Er ist zu mies gelaunt!")
        End If
    End Sub

    Private Sub malen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles malen.Click
        If laune.Value < 98 Then
            laune.Value = laune.Value + 3
        Else
            MsgBox("Er ist zu gut gelaunt!")
        End If
        ' From 98, adding 2 gives 100, the highest allowed result. From 99 it would overshoot,
        ' which is why the guard is below 99.
        If gewicht.Value < 99 Then
            gewicht.Value = gewicht.Value + 2
        End If
    End Sub

    Private Sub waage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles waage.Click
        ' From 6, subtracting 6 reaches 0. Any value of 5 or less is refused with the message.
        If laune.Value > 5 Then
            laune.Value = laune.Value - 6
        Else
            MsgBox("Er ist zu mies gelaunt!")
        End If
    End Sub

    Private Sub spiegel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles spiegel.Click
        ' The largest falling step: from 7, subtracting 7 reaches 0, so the guard needs more than
        ' 6.
        If laune.Value > 6 Then
            laune.Value = laune.Value - 7
        Else
            MsgBox("Er ist zu mies gelaunt!")
        End If
    End Sub

    Private Sub aufwachen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles aufwachen.Click
        If laune.Value > 1 Then
            laune.Value = laune.Value - 2
        Else
            MsgBox("Er ist zu mies gelaunt!")
        End If
    End Sub

    Private Sub aufgaben_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles aufgaben.Click
        If laune.Value > 4 Then
            laune.Value = laune.Value - 5
        Else
            MsgBox("Er ist zu mies gelaunt!")
        End If
    End Sub

    Private Sub schlafen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles schlafen.Click
        ' From 96, adding 4 gives 100. From 97 upward the click is refused, while the weight check
        ' below runs regardless.
        If laune.Value < 97 Then
            laune.Value = laune.Value + 4
        Else
            MsgBox("Er ist zu gut gelaunt!")
        End If
        If gewicht.Value < 99 Then
            gewicht.Value = gewicht.Value + 2
        End If
    End Sub

    Private Sub laune_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles laune.Click

    End Sub

    ''' <summary>
    ''' Timer2 runs every 1 ms and re-syncs the three stacked pictures with laune.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick

        'gut= 100-66
        'in ordnung=65-33
        'schlecht=32-0

        If laune.Value > 65 Then
            ' Above 65 only the good picture is visible.
            PictureBox2.Visible = False 'mittel
            PictureBox1.Visible = True 'gut
            PictureBox3.Visible = False 'schlecht
        End If
        ' The three tests never overlap and together cover every integer: 66 and up, 33 to 65, and
        ' 32 and down. For example, both 65 and 33 show the middle picture, and 32 switches to the
        ' bad one. Exactly one picture is therefore visible after each tick.
        If laune.Value < 66 And laune.Value > 32 Then
            PictureBox2.Visible = True 'mittel
            PictureBox1.Visible = False 'gut
            PictureBox3.Visible = False 'schlecht
        End If
        ' Below 33 only the bad picture is visible.
        If laune.Value < 33 Then
            PictureBox1.Visible = False 'gut
            PictureBox2.Visible = False 'mittel
            PictureBox3.Visible = True 'schlecht
        End If

    End Sub
End Class
