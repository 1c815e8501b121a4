' One test a job of ../shared/JOBS.md, through the program's own forms and handlers.
Public Class JobsTests
    <Fact>
    Public Sub StartOpensTheMainWindowWithTheDefaults()
        Dim application = Global.DStereo_GUI.My.MyProject.Application
        Dim timer As New Timer With {.Interval = 100}
        Dim seen As Form = Nothing
        ' The checks run from the first tick inside the message loop that Run starts. The timer
        ' stops at once so they run only once, and closing the main form lets Run return.
        AddHandler timer.Tick,
            Sub()
                timer.Stop()
                Dim main = Global.DStereo_GUI.My.MyProject.Forms.DStereo
                seen = main
                Assert.True(main.Visible)
                Dim pattern = PatternDialog(), options = OptionsDialog()
                Assert.Equal("DStereo", main.Text)
                ' Each channel defaults to the full 0 to 255 range with pitch 1. The saved
                ' configuration writes these as values 6 to 14, in red, green, blue order.
                Assert.Equal({0D, 255D, 1D, 0D, 255D, 1D, 0D, 255D, 1D},
                             {pattern.rmin.Value, pattern.rmax.Value, pattern.rpitch.Value, pattern.gmin.Value, pattern.gmax.Value, pattern.gpitch.Value, pattern.bmin.Value, pattern.bmax.Value, pattern.bpitch.Value})
                Assert.Equal({10D, 8D}, {options.amortissement.Value, options.antialiasing.Value})
                Assert.True(options.dpppd.Checked AndAlso Not options.dpp.Enabled)
                Assert.True(options.rp.Checked AndAlso options.vp.Checked AndAlso options.laut.Checked AndAlso options.haut.Checked)
                Assert.False(options.mhd.Checked OrElse options.gad.Checked)
                Assert.True(main.alea.Visible)
                ' The wait panel and cancel button sit on the main form itself and start hidden.
                ' Generate shows them only while the generator runs.
                Assert.Same(main, main.pwait.Parent)
                Assert.Same(main, main.cancelb.Parent)
                Assert.False(main.pwait.Visible OrElse main.cancelb.Visible)
                main.Close()
            End Sub
        timer.Start()
        application.Run(New String() {})
        ' If the tick never ran, seen stays Nothing and this check fails.
        Assert.IsType(Of DStereo)(seen)
    End Sub

    <Fact>
    Public Sub LoadDepthMapShowsItAndMakesItTheFirstValue()
        Dim main = ShowMain()
        Dim depth = LoadDepthMap(main)
        ' 90 by 60 is the size LoadDepthMap draws when none is given.
        Assert.Equal(New Size(90, 60), main.img.Image.Size)
        Assert.Equal(depth, Values(SaveConfiguration(main))(0))
    End Sub

    <Fact>
    Public Sub LoadPatternShowsItAndWritesItsPathAndSize()
        Dim main = ShowMain()
        LoadDepthMap(main)
        Dim broken = NewPath("broken.png")
        IO.File.WriteAllText(broken, "not an image")
        ' A file that is not an image makes the load throw out of the click. The pattern stays
        ' random, as the next two checks show.
        Assert.ThrowsAny(Of Exception)(Sub() Click(main.charger_motif, FileName(broken)))
        Assert.True(main.alea.Visible)
        Assert.Equal("_aleatoire", Values(SaveConfiguration(main))(1))
        Dim pattern = Picture("pattern.png", 30, 20, Color.Red)
        Click(main.charger_motif, FileName(pattern))
        Assert.Equal(New Size(30, 20), main.pp.Image.Size)
        Assert.False(main.alea.Visible)
        Dim v = Values(SaveConfiguration(main))
        ' Values 15 and 16 take the loaded picture's own width and height, 30 and 20.
        Assert.Equal({pattern, "30", "20"}, {v(1), v(15), v(16)})
    End Sub

    <Fact>
    Public Sub CreateRandomlyWritesThePatternDialogsValues()
        Dim main = ShowMain()
        LoadDepthMap(main)
        Click(main.charger_motif, FileName(Picture("pattern.png", 30, 20, Color.Red)))
        ' The pattern dialog opens without blocking, so PerformClick returns and the dialog is
        ' filled in directly rather than through Click.
        main.creer_motif.PerformClick()
        Dim pattern = PatternDialog()
        Assert.True(pattern.Visible)
        pattern.rmin.Value = 10 : pattern.rmax.Value = 200 : pattern.rpitch.Value = 5
        pattern.gmin.Value = 20 : pattern.gmax.Value = 210 : pattern.gpitch.Value = 6
        pattern.bmin.Value = 30 : pattern.bmax.Value = 220 : pattern.bpitch.Value = 7
        pattern.ml.Text = "64" : pattern.mh.Text = "32"
        pattern.okb.PerformClick()
        Assert.False(pattern.Visible)
        ' Confirming the dialog drops the loaded picture and goes back to the random pattern
        ' marker.
        Assert.Null(main.pp.Image)
        Assert.True(main.alea.Visible)
        Dim v = Values(SaveConfiguration(main))
        ' Value 1 is followed by values 6 to 16: three min, max and pitch triples, then the width
        ' and height typed in ml and mh.
        Assert.Equal({"_aleatoire", "10", "200", "5", "20", "210", "6", "30", "220", "7", "64", "32"}, {v(1)}.Concat(v.Skip(6).Take(11)).ToArray())
    End Sub

    <Fact>
    Public Sub OptionsAreWrittenToTheConfiguration()
        Dim main = ShowMain()
        LoadDepthMap(main)
        main.optionsb.PerformClick()
        Dim options = OptionsDialog()
        Assert.True(options.Visible)
        options.vc.Checked = True
        options.dalea.Checked = True
        options.laut.Checked = False : options.li.Text = "640"
        options.amortissement.Value = 5 : options.antialiasing.Value = 3
        options.mhd.Checked = True : options.gad.Checked = True : options.rp.Checked = False
        options.okb.PerformClick()
        Assert.False(options.Visible)
        Dim v = Values(SaveConfiguration(main))
        ' Width 640 is written because automatic width is off, height stays 9999 (automatic), and
        ' vc writes c for crossed vision.
        Assert.Equal({"640", "9999", "c"}, v.Skip(3).Take(3).ToArray())
        ' Depth compression 5, HD mode o, antialiasing 3, antialiasing mode o, offset 9998 for a
        ' random offset, and n because rp was unchecked.
        Assert.Equal({"5", "o", "3", "o", "9998", "n"}, v.Skip(17).ToArray())
    End Sub

    <Fact>
    Public Sub SaveWritesTheTwentyThreePairsAndTheClosingLine()
        Dim main = ShowMain()
        Dim depth = LoadDepthMap(main)
        Dim lines = SaveConfiguration(main)
        ' 23 label and value pairs make 46 lines, and the closing line is the 47th.
        Assert.Equal(47, lines.Length)
        Assert.Equal("Emplacement du fichier de profondeurs (nom, 399 caractères max):", lines(0))
        Assert.Equal({depth, "_aleatoire", "sirds.bmp", "9999", "9999", "p", "0", "255", "1", "0", "255", "1", "0", "255", "1", "250", "500", "10", "n", "8", "n", "9999", "o"}, Values(lines))
        Assert.Equal("------Fin du fichier de Configuration------", lines(46))
        ' A width left empty fails that save, and the next one still writes.
        OptionsDialog().laut.Checked = False
        ' Turning automatic width off leaves the width box empty, so this save throws.
        Assert.ThrowsAny(Of Exception)(Sub() SaveConfiguration(main))
        OptionsDialog().laut.Checked = True
        ' The failed save leaves nothing that changes the next file, which matches the first one
        ' line for line.
        Assert.Equal(lines, SaveConfiguration(main))
    End Sub

    <Fact>
    Public Sub SaveWithoutDepthMapShowsTheErrorAndWritesNothing()
        Dim main = ShowMain()
        Dim file = NewPath("config.txt")
        Dim caption As String = Nothing
        ' With no depth map, a message box opens after the file name is chosen, as a second modal
        ' form. The second answer reads its caption and closes it.
        Click(main.enregistrer, FileName(file), Sub(box)
                                                    caption = box.Text
                                                    box.Close()
                                                End Sub)
        Assert.Equal("DStereo error", caption)
        Assert.False(IO.File.Exists(file))
    End Sub

    <Fact>
    Public Sub GenerateRunsTheGeneratorAndWaitsForIt()
        Dim generator = GeneratorFolder()
        Dim main = ShowMain()
        LoadDepthMap(main)
        Click(main.charger_motif, FileName(Picture("pattern.png", 30, 20, Color.Red)))
        Dim result = NewPath("sirds.bmp")
        ' Generate asks for the result path, writes the configuration into the generator's folder
        ' and starts it. Meanwhile the main panel gives way to the wait panel and cancel button.
        Click(main.generer, FileName(result))
        Assert.False(main.panneau.Visible)
        Assert.True(main.pwait.Visible AndAlso main.cancelb.Visible)
        WaitForPanel(main)
        Assert.False(main.pwait.Visible OrElse main.cancelb.Visible)
        ' The configuration that the generator reads carries the chosen result path as value 2.
        Assert.Equal(result, Values(IO.File.ReadAllLines(Path.Combine(generator, "Configuration_DStereo.txt"), Text.Encoding.Default))(2))
        Using image As New Bitmap(result)
            ' Both sizes are 9999, so the generator uses the depth map's 90 by 60.
            Assert.Equal(New Size(90, 60), image.Size)
        End Using
    End Sub

    <Fact>
    Public Sub CancelKillsTheGenerator()
        GeneratorFolder()
        Dim main = ShowMain()
        ' A 2000 by 2000 depth map keeps the pixel-by-pixel generator busy long enough for Cancel
        ' to reach it before it saves.
        LoadDepthMap(main, 2000, 2000)
        Dim result = NewPath("cancelled.bmp")
        Click(main.generer, FileName(result))
        main.cancelb.PerformClick()
        WaitForPanel(main)
        Assert.True(main.proc_dstereo.HasExited)
        ' Because the generator was killed before saving, it leaves no result file.
        Assert.False(IO.File.Exists(result))
    End Sub
End Class
