' Event handlers for the main form of a skin-colouring editor. On load, the form sets the shared
' SteamSkinsDir from a path saved in bin\Location.sp under AppDir, or asks for the folder on first
' run. The menu items quit, change that folder, show the about box and show help. Each colour
' button reuses the one ColorDialog1 and, only on OK, paints a swatch panel and its preview
' controls. The font buttons copy a FontDialog1 choice onto labels. No handler depends on another
' having run, except that SteamSkinsDir is set by Load.
Partial Public Class Main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The existence of Location.sp decides first run. For example, with AppDir "C:\SP" the file
    ''' checked is "C:\SP\bin\Location.sp". When it is missing, the user is told and asked for the
    ''' folder. When it exists, its contents become the folder.
    ''' </summary>
    Private Sub Main_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If My.Computer.FileSystem.FileExists(AppDir & "\bin\Location.sp") = False Then
            MsgBox("This is your first time running Steam Paint", MsgBoxStyle.Information)
            MsgBox("Please find your ""Steam Skins"" Folder", MsgBoxStyle.OkOnly)
            ' The two message boxes only inform, and their results are ignored. The folder
            ' dialog's result alone decides what is stored.
            If FolderBrowserDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
                SteamSkinsDir = FolderBrowserDialog1.SelectedPath
                My.Computer.FileSystem.WriteAllText(AppDir & "\bin\Location.sp", SteamSkinsDir, False)
            Else
                ' Cancel gives a fallback that is used for this session only. Nothing is written,
                ' so the next start counts as a first run again and asks once more.
                SteamSkinsDir = AppDir & "\bin"
            End If
        Else
        ' The whole file is taken verbatim as the path, without trimming. Any extra text in it
        ' therefore becomes part of SteamSkinsDir.
        SteamSkinsDir = My.Computer.FileSystem.ReadAllText(AppDir & "\bin\Location.sp")
        End If
    End Sub

    ''' <summary>
    ''' End stops the process at once. Form closing events and Finally blocks elsewhere do not run
    ''' before exit.
    ''' </summary>
    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        End
    End Sub

    Private Sub ChangeSkinsFolderToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChangeSkinsFolderToolStripMenuItem.Click
        ' Kept in Location.sp as the first-run prompt keeps it; on Cancel nothing changes.
        If FolderBrowserDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            SteamSkinsDir = FolderBrowserDialog1.SelectedPath
            My.Computer.FileSystem.WriteAllText(AppDir & "\bin\Location.sp", SteamSkinsDir, False)
        End If
    End Sub

    ''' <summary>
    ''' Show opens the about box modelessly, so the main form stays usable while it is open.
    ''' </summary>
    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        AboutBox1.Show()
    End Sub

    Private Sub HelpToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripMenuItem1.Click
        ' vbCr splits the message over two lines. The help itself is only pointed to, not shown.
        MsgBox("Please read the file ""How-to.txt""" & vbCr & "in the Steam Paint folder", MsgBoxStyle.Information)
    End Sub

    ''' <summary>
    ''' Every colour handler below follows this shape. It shows the shared ColorDialog1 and, only on
    ''' OK, copies the chosen colour to the first control, the swatch, and then to the preview
    ''' controls. Cancel leaves all of them unchanged. The dialog keeps its last Color, so each
    ''' button opens on whatever colour was picked last, from any button.
    ''' </summary>
    Private Sub BGCC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BGCC.Click
        If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            BGP.BackColor = ColorDialog1.Color
            BG1.BackColor = ColorDialog1.Color
            BG2.BackColor = ColorDialog1.Color
        End If
    End Sub

    ''' <summary>
    ''' Sets the BackColor of the swatch and the three frame previews.
    ''' </summary>
    Private Sub FCC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FCC.Click
        If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            FP.BackColor = ColorDialog1.Color
            Frame1.BackColor = ColorDialog1.Color
            Frame2.BackColor = ColorDialog1.Color
            Frame3.BackColor = ColorDialog1.Color
        End If
    End Sub

    ''' <summary>
    ''' Paints four controls with the same colour, all through BackColor.
    ''' </summary>
    Private Sub ATCC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ATCC.Click
        If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            ATP.BackColor = ColorDialog1.Color
            AT1.BackColor = ColorDialog1.Color
            AT2.BackColor = ColorDialog1.Color
            AT3.BackColor = ColorDialog1.Color
        End If
    End Sub

    ''' <summary>
    ''' Only two controls take this colour.
    ''' </summary>
    Private Sub ITCC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ITCC.Click
        If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            ITP.BackColor = ColorDialog1.Color
            IT.BackColor = ColorDialog1.Color
        End If
    End Sub

    ''' <summary>
    ''' Sets the swatch and one preview control.
    ''' </summary>
    Private Sub RCCC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RCCC.Click
        If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            RCP.BackColor = ColorDialog1.Color
            RCBG.BackColor = ColorDialog1.Color
        End If
    End Sub

    ''' <summary>
    ''' Same pattern with a different preview control, RCS.
    ''' </summary>
    Private Sub SRCCC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SRCCC.Click
        If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            SRCP.BackColor = ColorDialog1.Color
            RCS.BackColor = ColorDialog1.Color
        End If
    End Sub

    ''' <summary>
    ''' Six preview controls share this colour with the swatch. Adding a control needs one more line
    ''' here.
    ''' </summary>
    Private Sub M1CC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M1CC.Click
        If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            M1P.BackColor = ColorDialog1.Color
            MC1.BackColor = ColorDialog1.Color
            MC2.BackColor = ColorDialog1.Color
            MC3.BackColor = ColorDialog1.Color
            MC4.BackColor = ColorDialog1.Color
            MC5.BackColor = ColorDialog1.Color
            MC6.BackColor = ColorDialog1.Color
        End If
    End Sub

    ''' <summary>
    ''' Same as the handler above, with four preview controls.
    ''' </summary>
    Private Sub M2CC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M2CC.Click
        If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            M2P.BackColor = ColorDialog1.Color
            M2C1.BackColor = ColorDialog1.Color
            M2C2.BackColor = ColorDialog1.Color
            M2C3.BackColor = ColorDialog1.Color
            M2C4.BackColor = ColorDialog1.Color
        End If
    End Sub

    ''' <summary>
    ''' Note the order differs: the GBG control comes first and the GP swatch second. Both still get
    ''' BackColor.
    ''' </summary>
    Private Sub GBGCC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GBGCC.Click
        If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            GBG.BackColor = ColorDialog1.Color
            GP.BackColor = ColorDialog1.Color
        End If
    End Sub

    ''' <summary>
    ''' The swatch gets BackColor, but the thirteen labels get ForeColor. Here the colour is a text
    ''' colour.
    ''' </summary>
    Private Sub MTCC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MTCC.Click
        If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            MTP.BackColor = ColorDialog1.Color
            MT1.ForeColor = ColorDialog1.Color
            MT2.ForeColor = ColorDialog1.Color
            MT3.ForeColor = ColorDialog1.Color
            MT4.ForeColor = ColorDialog1.Color
            MT5.ForeColor = ColorDialog1.Color
            MT6.ForeColor = ColorDialog1.Color
            MT7.ForeColor = ColorDialog1.Color
            MT8.ForeColor = ColorDialog1.Color
            MT9.ForeColor = ColorDialog1.Color
            MT10.ForeColor = ColorDialog1.Color
            MT11.ForeColor = ColorDialog1.Color
            MT12.ForeColor = ColorDialog1.Color
            MT13.ForeColor = ColorDialog1.Color
        End If
    End Sub

    ''' <summary>
    ''' The properties are mixed: HT2 gets BackColor while HT1 and HT3 get ForeColor. Editing this
    ''' handler must keep that split.
    ''' </summary>
    Private Sub HCC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HCC.Click
        If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            HP.BackColor = ColorDialog1.Color
            HT1.ForeColor = ColorDialog1.Color
            HT2.BackColor = ColorDialog1.Color
            HT3.ForeColor = ColorDialog1.Color
        End If
    End Sub

    ''' <summary>
    ''' Sets the swatch BackColor and one label's ForeColor.
    ''' </summary>
    Private Sub HTCC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HTCC.Click
        If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            HTP.BackColor = ColorDialog1.Color
            H2T.ForeColor = ColorDialog1.Color
        End If
    End Sub

    ''' <summary>
    ''' Same text-colour pattern as the handler above.
    ''' </summary>
    Private Sub MOCC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MOCC.Click
        If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            MOP.BackColor = ColorDialog1.Color
            MOT.ForeColor = ColorDialog1.Color
        End If
    End Sub

    ''' <summary>
    ''' Eighteen labels take the colour as ForeColor. The swatch alone takes BackColor.
    ''' </summary>
    Private Sub I1CC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles I1CC.Click
        If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            I1P.BackColor = ColorDialog1.Color
            I1T1.ForeColor = ColorDialog1.Color
            I1T2.ForeColor = ColorDialog1.Color
            I1T3.ForeColor = ColorDialog1.Color
            I1T4.ForeColor = ColorDialog1.Color
            I1T5.ForeColor = ColorDialog1.Color
            I1T6.ForeColor = ColorDialog1.Color
            I1T7.ForeColor = ColorDialog1.Color
            I1T8.ForeColor = ColorDialog1.Color
            I1T9.ForeColor = ColorDialog1.Color
            I1T10.ForeColor = ColorDialog1.Color
            I1T11.ForeColor = ColorDialog1.Color
            I1T12.ForeColor = ColorDialog1.Color
            I1T13.ForeColor = ColorDialog1.Color
            I1T14.ForeColor = ColorDialog1.Color
            I1T15.ForeColor = ColorDialog1.Color
            I1T16.ForeColor = ColorDialog1.Color
            I1T17.ForeColor = ColorDialog1.Color
            I1T18.ForeColor = ColorDialog1.Color
        End If
    End Sub

    ''' <summary>
    ''' Sets two labels' ForeColor and the swatch BackColor.
    ''' </summary>
    Private Sub I2CC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles I2CC.Click
        If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            I2P.BackColor = ColorDialog1.Color
            I2T1.ForeColor = ColorDialog1.Color
            I2T2.ForeColor = ColorDialog1.Color
        End If
    End Sub

    ''' <summary>
    ''' Sets one label's ForeColor and the swatch BackColor.
    ''' </summary>
    Private Sub I3CC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles I3CC.Click
        If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            I3P.BackColor = ColorDialog1.Color
            I3T.ForeColor = ColorDialog1.Color
        End If
    End Sub

    ''' <summary>
    ''' Same as I2CC, with two labels.
    ''' </summary>
    Private Sub I4CC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles I4CC.Click
        If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            I4P.BackColor = ColorDialog1.Color
            I4T1.ForeColor = ColorDialog1.Color
            I4T2.ForeColor = ColorDialog1.Color
        End If
    End Sub

    ''' <summary>
    ''' Sets three labels' ForeColor and the swatch BackColor.
    ''' </summary>
    Private Sub ATTCC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ATTCC.Click
        If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            ATTP.BackColor = ColorDialog1.Color
            ATT1.ForeColor = ColorDialog1.Color
            ATT2.ForeColor = ColorDialog1.Color
            ATT3.ForeColor = ColorDialog1.Color
        End If
    End Sub

    ''' <summary>
    ''' Only one label's ForeColor changes here.
    ''' </summary>
    Private Sub ITTCC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ITTCC.Click
        If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            ITTP.BackColor = ColorDialog1.Color
            ITT1.ForeColor = ColorDialog1.Color
        End If
    End Sub

    ''' <summary>
    ''' The swatch takes BackColor and the FM control takes ForeColor.
    ''' </summary>
    Private Sub FMCC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FMCC.Click
        If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            FMP.BackColor = ColorDialog1.Color
            FM.ForeColor = ColorDialog1.Color
        End If
    End Sub

    ''' <summary>
    ''' Same text-colour pattern, applied to IGT.
    ''' </summary>
    Private Sub IGCC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IGCC.Click
        If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            IGP.BackColor = ColorDialog1.Color
            IGT.ForeColor = ColorDialog1.Color
        End If
    End Sub

    ''' <summary>
    ''' Same pattern, applied to OT.
    ''' </summary>
    Private Sub OCC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OCC.Click
        If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            OP.BackColor = ColorDialog1.Color
            OT.ForeColor = ColorDialog1.Color
        End If

    End Sub

    ''' <summary>
    ''' Only the swatch changes; no preview control is touched here. Its BackColor is the only place
    ''' this colour is kept in the code shown.
    ''' </summary>
    Private Sub OfCC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OfCC.Click
        If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            OfP.BackColor = ColorDialog1.Color
        End If
    End Sub

    ''' <summary>
    ''' Each font label takes its own copy of the chosen font, which the dialog's next choice may
    ''' dispose, and shows its name. The export writes these fonts.
    ''' </summary>
    Private Sub MFC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MFC.Click
        If FontDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' The Font(Font, FontStyle) constructor builds a new font from the dialog's family and
            ' size. Passing the dialog's own style makes it an exact copy.
            MFontT.Font = New Font(FontDialog1.Font, FontDialog1.Font.Style)
            ' The label shows the family name only; size and style are visible through the label's
            ' own font.
            MFontT.Text = FontDialog1.Font.Name
        End If
    End Sub

    ''' <summary>
    ''' Same as MFC_Click, but sets SFT.
    ''' </summary>
    Private Sub SFC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SFC.Click
        If FontDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' A fresh Font is made here too, so SFT does not share the dialog's instance.
            SFT.Font = New Font(FontDialog1.Font, FontDialog1.Font.Style)
            SFT.Text = FontDialog1.Font.Name
        End If
    End Sub

    ''' <summary>
    ''' Same as MFC_Click, but sets LFT.
    ''' </summary>
    Private Sub LFC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LFC.Click
        If FontDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' A copy is made as in the two handlers above. A Cancel in any font handler leaves
            ' that label's font and text as they were.
            LFT.Font = New Font(FontDialog1.Font, FontDialog1.Font.Style)
            LFT.Text = FontDialog1.Font.Name
        End If
    End Sub

End Class
