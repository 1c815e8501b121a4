''' <summary>
''' Collects a depth map image, an optional wallpaper pattern and the settings held on the motif and
''' Options forms, and writes them as a text configuration of alternating label and value lines. Two
''' buttons share one save dialog, and svar records which one opened it. FileOk then either writes
''' the configuration to the chosen file, or writes it into the DStereo folder and starts
''' DStereo.exe there. imge blocks any write until a depth map has loaded, and galea chooses between
''' the loaded wallpaper and the random-pattern parameters. While the process runs, the panel is
''' replaced by a wait indicator and a cancel button, and the panel comes back when the process
''' exits.
''' </summary>
Public Class DStereo
    ''' <summary>
    ''' Set only after a depth map has loaded without throwing; until then FileOk refuses to write
    ''' anything.
    ''' </summary>
    Dim imge As Boolean = False
    ''' <summary>
    ''' True means a random pattern is used: the config gets "_aleatoire" and takes the pattern size
    ''' from motif.ml and motif.mh instead of from pp.Image.
    ''' </summary>
    Public galea As Boolean = True
    ''' <summary>
    ''' Set when the external process is started; nothing in this class clears it.
    ''' </summary>
    Public generation As Boolean = False


    Private Sub DStereo_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        'dialogues de choix des paramètres par défaut
        motif.rmin.Value = 0
        motif.rmax.Value = 255
        motif.gmin.Value = 0
        motif.gmax.Value = 255
        motif.bmin.Value = 0
        motif.bmax.Value = 255
        motif.rpitch.Value = 1
        motif.gpitch.Value = 1
        motif.bpitch.Value = 1
        Options.amortissement.Value = 10
        Options.antialiasing.Value = 8
        Options.gad.Checked = False
        Options.dpp.Enabled = False
        Options.dpppd.Checked = True
        Options.rp.Checked = True
        Options.vp.Checked = True
        alea.Visible = True
        Options.mhd.Checked = False
        Options.dpp.Text = "0"
        Options.gad.Checked = False
        Options.laut.Checked = True 'largeur automatique (largeur du motif+ dpp-(rp))
        Options.haut.Checked = True

        ' Both controls are moved directly onto the form, so hiding panneau during generation does
        ' not hide them as well.
        pwait.Parent = Me
        cancelb.Parent = Me
    End Sub

    Private Sub charger_map_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles charger_map.Click
        openfile.Title = "Open an image"
        openfile.Filter = "Images (*.bmp, *.jpg, *.gif, *.png,*.tga,*.tiff, ...)|*.bmp*;*.jpg;*.gif;*.png;*.jpeg;*.lbm;*.pcx;*.pnm;*.tga;*.tiff;*.xcf;*.xpm;*.xv|Tous les fichiers (*.*)|*.*"
        openfile.FileName = ""
        ' On cancel the previous depth map and imge stay as they were.
        If openfile.ShowDialog() = Windows.Forms.DialogResult.OK Then
            img.ImageLocation = openfile.FileName
            img.Load()
            imge = True
        End If
    End Sub

    Private Sub charger_motif_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles charger_motif.Click
        openfile.Title = "Open an image"
        openfile.Filter = "Images (*.bmp, *.jpg, *.gif, *.png,*.tga,*.tiff, ...)|*.bmp;*.jpg;*.gif;*.png;*.jpeg;*.lbm;*.pcx;*.pnm;*.tga;*.tiff;*.xcf;*.xpm;*.xv|Tous les fichiers (*.*)|*.*"
        openfile.FileName = ""
        If openfile.ShowDialog() = Windows.Forms.DialogResult.OK Then
            pp.ImageLocation = openfile.FileName
            ' Load runs synchronously and throws on an unreadable file, so the lines below are
            ' skipped in that case.
            pp.Load()
            ' alea and galea change only after Load succeeds, so a failed load leaves the pattern choice as it was.
            alea.Visible = False
            galea = False
        End If
    End Sub

    Private Sub optionsb_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optionsb.Click
        Options.Show(Me)
    End Sub

    Private Sub creer_motif_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles creer_motif.Click
        motif.Show(Me)
        ' The pattern image is cleared because with galea True its size is no longer read; the
        ' size comes from motif.ml and motif.mh.
        pp.Image = Nothing
        galea = True
        alea.Visible = True
    End Sub

    Dim svar As Boolean = False
    Private Sub generer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles generer.Click
        ' Marks the generate path for savefile_FileOk; enregistrer_Click sets it back to False.
        svar = True
        savefile.Filter = "image bmp (*.bmp)|*.bmp"
        savefile.Title = "Save SIRDS as"
        savefile.DefaultExt = "bmp"
        savefile.AddExtension = True
        savefile.FileName = "my_SIRDS"
        ' The dialog result is ignored here; all the work happens in savefile_FileOk, which fires
        ' only when a file name is accepted.
        savefile.ShowDialog()
    End Sub

    Private Sub savefile_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles savefile.FileOk
        If imge = False Then
            MsgBox("Error : No depth map is loaded!", , "DStereo error")
        Else
            If svar = False Then
                ' Saving only: the configuration goes to the chosen .txt file, and OpenMode.Output
                ' replaces any earlier contents.
                FileOpen(1, savefile.FileName, OpenMode.Output)
            Else
                ' Generating: the configuration always goes to this fixed file, and the chosen
                ' .bmp name is written inside it as the output path.
                FileOpen(1, Application.StartupPath + "\DStereo\Configuration_DStereo.txt", OpenMode.Output)
            End If
            Try
                ' Each setting is a label line followed by a value line, so the line order is the
                ' file layout; adding, removing or reordering a PrintLine shifts every later
                ' value.
                PrintLine(1, "Emplacement du fichier de profondeurs (nom, 399 caractères max):")
                PrintLine(1, img.ImageLocation)
                PrintLine(1, "Emplacement du fichier de papier peint (nom, 399 caractères max):")
                If galea = False Then
                    PrintLine(1, pp.ImageLocation)
                Else
                    PrintLine(1, "_aleatoire")
                End If
                PrintLine(1, "Emplacement de sauvegarde du résultat (nom, 399 caractères max):")
                If svar = False Then
                    ' A saved configuration always names its output as sirds.bmp, whatever file
                    ' name was chosen in the dialog.
                    PrintLine(1, "sirds.bmp")
                Else
                    PrintLine(1, savefile.FileName)
                End If

                PrintLine(1, "largeur du résultat (9999 pour automatique):")
                If Options.laut.Checked = True Then
                    ' 9999 is the sentinel for an automatic size; the height below uses the same
                    ' convention.
                    PrintLine(1, "9999")
                Else
                    ' CInt throws on empty or non-numeric text; Finally still closes the file.
                    PrintLine(1, CInt(Options.li.Text).ToString())
                End If
                PrintLine(1, "hauteur du résultat (9999 pour automatique):")
                If Options.haut.Checked = True Then
                    PrintLine(1, "9999")
                Else
                    PrintLine(1, CInt(Options.hi.Text).ToString())
                End If
                PrintLine(1, "Vision parallèle / croisée (p/c ou P/C):")
                If Options.vc.Checked = True Then
                    PrintLine(1, "c")
                Else
                    PrintLine(1, "p")
                End If
                PrintLine(1, "Generation aléatoire du motif: r: min:")
                PrintLine(1, motif.rmin.Value.ToString()) 'useless mais pour garder la cohérence de structure de fichier de config
                PrintLine(1, "r: max:")
                PrintLine(1, motif.rmax.Value.ToString())
                PrintLine(1, "r: pitch:")
                PrintLine(1, motif.rpitch.Value.ToString())
                PrintLine(1, "g: min:")
                PrintLine(1, motif.gmin.Value.ToString())
                PrintLine(1, "g: max:")
                PrintLine(1, motif.gmax.Value.ToString())
                PrintLine(1, "g: pitch:")
                PrintLine(1, motif.gpitch.Value.ToString())
                PrintLine(1, "b: min:")
                PrintLine(1, motif.bmin.Value.ToString())
                PrintLine(1, "b: max:")
                PrintLine(1, motif.bmax.Value.ToString())
                PrintLine(1, "b: pitch:")
                PrintLine(1, motif.bpitch.Value.ToString())


                PrintLine(1, "Largeur du motif:")
                ' For a loaded wallpaper the real pixel size is written, e.g. a 128×64 image gives
                ' 128 here and 64 for the height.
                If galea = True Then
                    PrintLine(1, CInt(motif.ml.Text).ToString())
                Else
                    PrintLine(1, pp.Image.Width.ToString())
                End If
                PrintLine(1, "Hauteur du motif:")
                If galea = True Then
                    PrintLine(1, CInt(motif.mh.Text).ToString())
                Else
                    PrintLine(1, pp.Image.Height.ToString())
                End If
                PrintLine(1, "Amortissement de la profondeur:")
                PrintLine(1, Options.amortissement.Value.ToString())
                PrintLine(1, "haute précision (hd) (O ou o : oui; tout autre caractère : non (recommandé) )")
                If Options.mhd.Checked = True Then
                    PrintLine(1, "o")
                Else
                    PrintLine(1, "n")
                End If
                PrintLine(1, "antialiasing (nombre de fois):")
                PrintLine(1, Options.antialiasing.Value.ToString())
                PrintLine(1, "tracé de gauche à droite (O ou o : oui; tout autre caractère : non [tracé en partant du milieu]):")
                If Options.gad.Checked = True Then
                    PrintLine(1, "o")
                Else
                    PrintLine(1, "n")
                End If
                PrintLine(1, "Decalage du motif initial (nombre positif, 9999 pour automatique et 9998 pour aléatoire):")
                ' Checked in order: automatic gives 9999, random gives 9998, and only otherwise is
                ' the number typed into dpp converted and written.
                If Options.dpppd.Checked Then
                    PrintLine(1, "9999")
                ElseIf Options.dalea.Checked Then
                    PrintLine(1, "9998")
                Else
                    PrintLine(1, CInt(Options.dpp.Text))
                End If
                PrintLine(1, "Reporter Chaque pixel à Pmax (O ou o : oui (recommandé) ; tout autre caractère : non)")
                If Options.rp.Checked Then
                    PrintLine(1, "o")
                Else
                    PrintLine(1, "n")
                End If
                PrintLine(1, "------Fin du fichier de Configuration------")
            Finally
                ' Closing in Finally frees file number 1 even when a CInt conversion throws, so
                ' the next save can open it again.
                FileClose(1)
            End Try
            ' A plain configuration save ends here; only the generate path goes on to start the
            ' process.
            If svar = False Then
                Exit Sub
            End If

            generation = True
            ' The process runs in the same folder where the configuration file was just written.
            proc_dstereo.StartInfo.WorkingDirectory = Application.StartupPath + "\DStereo"
            proc_dstereo.StartInfo.FileName = Application.StartupPath + "\DStereo\DStereo.exe"
            proc_dstereo.Start()
            ' The panel is hidden while the process runs, and finproc shows it again.
            panneau.Visible = False
            pwait.Visible = True
            cancelb.Visible = True
            ' Cleared after starting, so a later FileOk without a button click would follow the
            ' save-only path.
            svar = False
        End If
    End Sub

    Private Sub enregistrer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles enregistrer.Click
        svar = False
        savefile.Filter = "texte (*.txt)|*.txt"
        savefile.Title = "Save configuration file"
        savefile.DefaultExt = "txt"
        savefile.AddExtension = True
        savefile.FileName = "my_SIRDS_config"
        savefile.ShowDialog()
    End Sub



    Private Sub cbt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    ''' <summary>
    ''' Runs when DStereo.exe ends, whether it finished on its own or was stopped by cancelb, and
    ''' puts the form back in its idle layout.
    ''' </summary>
    Private Sub finproc(ByVal sender As Object, ByVal e As System.EventArgs) Handles proc_dstereo.Exited
        cancelb.Visible = False
        pwait.Visible = False
        panneau.Visible = True
    End Sub

    Private Sub cancelb_Click(sender As System.Object, e As System.EventArgs) Handles cancelb.Click
        ' Killing the process raises Exited, so finproc restores the panel in this case too.
        proc_dstereo.Kill()
    End Sub
End Class
