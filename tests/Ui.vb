' Drives the program's own forms as a user does: their default instances, their buttons, and the
' modal dialogs that the buttons open, answered from a timer that ticks in the dialog's loop.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Module Ui
    ReadOnly Folder As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "dstereo-tests")).FullName

    ''' <summary>Fresh default forms, the main one shown (its Load sets the defaults).</summary>
    Function ShowMain() As DStereo
        With Global.DStereo_GUI.My.MyProject.Forms
            .DStereo = Nothing
            .motif = Nothing
            .Options = Nothing
            .DStereo.Show()
            Return .DStereo
        End With
    End Function

    Function PatternDialog() As motif
        Return Global.DStereo_GUI.My.MyProject.Forms.motif
    End Function

    Function OptionsDialog() As Options
        Return Global.DStereo_GUI.My.MyProject.Forms.Options
    End Function

    ''' <summary>Clicks the button and answers each modal form it opens, in turn.</summary>
    Sub Click(button As Button, ParamArray answers As Action(Of Form)())
        Dim answered As New List(Of Form)
        Dim failure As Exception = Nothing
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick,
            Sub()
                Dim dialog = Application.OpenForms.Cast(Of Form).LastOrDefault(Function(f) f.Modal AndAlso Not answered.Contains(f))
                If dialog Is Nothing OrElse answered.Count = answers.Length Then Return
                answered.Add(dialog)
                Dim answer = answers(answered.Count - 1)
                ' Answered after the tick, so that a form it opens gets ticks of its own; a failure
                ' closes the form, which would wait for ever, and fails the test below.
                dialog.BeginInvoke(Sub()
                                       Try
                                           answer(dialog)
                                       Catch e As Exception
                                           failure = e
                                           dialog.Close()
                                       End Try
                                   End Sub)
            End Sub
        timer.Start()
        button.PerformClick()
        timer.Dispose()
        If failure IsNot Nothing Then Throw New Exception("Answering a dialog failed", failure)
        Assert.Equal(answers.Length, answered.Count)
    End Sub

    ''' <summary>An answer to a file dialog: types the name and clicks Open or Save.</summary>
    Function FileName(name As String) As Action(Of Form)
        Return Sub(dialog)
                   All(dialog).OfType(Of ComboBox).First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = name
                   All(dialog).OfType(Of Button).First(Function(b) {"Open", "Save"}.Contains(b.Text)).PerformClick()
               End Sub
    End Function

    Function All(parent As Control) As IEnumerable(Of Control)
        Return parent.Controls.Cast(Of Control).SelectMany(Function(c) All(c).Prepend(c))
    End Function

    ''' <summary>A new path in the tests' folder, with no file there yet.</summary>
    Function NewPath(name As String) As String
        Dim file = Path.Combine(Folder, name)
        IO.File.Delete(file)
        Return file
    End Function

    Function Picture(name As String, width As Integer, height As Integer, color As Color) As String
        Dim file = NewPath(name)
        Using image As New Bitmap(width, height), g = Graphics.FromImage(image)
            g.Clear(color)
            g.FillEllipse(Brushes.White, width \ 4, height \ 4, width \ 2, height \ 2)
            image.Save(file)
        End Using
        Return file
    End Function

    ''' <summary>Depth Map, Load, with a new picture; gives its path.</summary>
    Function LoadDepthMap(main As DStereo, Optional width As Integer = 90, Optional height As Integer = 60) As String
        Dim depth = Picture("depth.png", width, height, Color.Black)
        Click(main.charger_map, FileName(depth))
        Return depth
    End Function

    ''' <summary>Save current configuration; gives the file's lines.</summary>
    Function SaveConfiguration(main As DStereo) As String()
        Dim file = NewPath("config.txt")
        Click(main.enregistrer, FileName(file))
        Return IO.File.ReadAllLines(file, Text.Encoding.Default)
    End Function

    ''' <summary>The value lines: each follows its label line.</summary>
    Function Values(lines As String()) As String()
        Return Enumerable.Range(0, 23).Select(Function(i) lines(2 * i + 1).Trim()).ToArray()
    End Function

    ''' <summary>Where Generate looks for the generator, with the stand-in put there.</summary>
    Function GeneratorFolder() As String
        Dim generator = Directory.CreateDirectory(Path.Combine(Application.StartupPath, "DStereo")).FullName
        Dim built = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "DStereo", "DStereo.exe")
        IO.File.Copy(built, Path.Combine(generator, "DStereo.exe"), True)
        Return generator
    End Function

    ''' <summary>Lets the form's messages run until the main panel is back (the generator's Exited).</summary>
    Sub WaitForPanel(main As DStereo)
        Dim clock = Stopwatch.StartNew()
        Do Until main.panneau.Visible OrElse clock.Elapsed.TotalSeconds > 60
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
        Assert.True(main.panneau.Visible)
    End Sub
End Module
