Partial Public Class Main
    Inherits System.Windows.Forms.Form

    Private Sub OpenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenToolStripMenuItem.Click
        ' Filter and title are set on every click, so the dialog shows these whatever was assigned
        ' to the shared OpenFileDialog1 before.
        OpenFileDialog1.Filter = "Steam Paint File (*.sp)|*.sp"
        OpenFileDialog1.Title = "Open Color Scheme"
        ' Cancelling or closing the dialog skips everything below and leaves every colour as it
        ' was.
        If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            Dim contents As String = My.Computer.FileSystem.ReadAllText(OpenFileDialog1.FileName)
            ' Splitting only on CR+LF means a file saved with bare LF line endings yields one
            ' element, so the first CInt fails on the whole text. Because data is declared Object,
            ' the data(n) indexing below is resolved at run time.
            Dim data As Object = Split(contents, vbCrLf)
            ' Each value is a signed 32-bit ARGB integer. For example, -16777216 is &HFF000000,
            ' opaque black, and -1 is opaque white. A positive value below 16777216 has an alpha
            ' byte of zero, so it is fully transparent. A non-numeric line makes CInt throw here,
            ' or at any later index.
            BGP.BackColor = Color.FromArgb(CInt(data(0)))
            BG1.BackColor = Color.FromArgb(CInt(data(0))) 'background color
            BG2.BackColor = Color.FromArgb(CInt(data(0))) 'background color
            ' Index 1 colours four controls. Like each group, the first control in the group takes
            ' BackColor.
            FP.BackColor = Color.FromArgb(CInt(data(1)))
            Frame1.BackColor = Color.FromArgb(CInt(data(1))) 'FRAME FRAME FRAME~
            Frame2.BackColor = Color.FromArgb(CInt(data(1)))
            Frame3.BackColor = Color.FromArgb(CInt(data(1)))
            ATP.BackColor = Color.FromArgb(CInt(data(2)))
            AT1.BackColor = Color.FromArgb(CInt(data(2))) 'accent color
            AT2.BackColor = Color.FromArgb(CInt(data(2))) 'accent color
            AT3.BackColor = Color.FromArgb(CInt(data(2))) 'accent color
            ' Indices 3 to 8 each feed one backing control plus a group, all through BackColor.
            ' For example, index 6 reaches seven controls.
            ITP.BackColor = Color.FromArgb(CInt(data(3)))
            IT.BackColor = Color.FromArgb(CInt(data(3)))
            RCP.BackColor = Color.FromArgb(CInt(data(4)))
            RCBG.BackColor = Color.FromArgb(CInt(data(4))) 'button hover, border
            SRCP.BackColor = Color.FromArgb(CInt(data(5)))
            RCS.BackColor = Color.FromArgb(CInt(data(5))) 'button clicked, selected
            M1P.BackColor = Color.FromArgb(CInt(data(6)))
            MC1.BackColor = Color.FromArgb(CInt(data(6)))
            MC2.BackColor = Color.FromArgb(CInt(data(6)))
            MC3.BackColor = Color.FromArgb(CInt(data(6)))
            MC4.BackColor = Color.FromArgb(CInt(data(6)))  'button background images
            MC5.BackColor = Color.FromArgb(CInt(data(6)))  'button background images
            MC6.BackColor = Color.FromArgb(CInt(data(6)))  'button background images
            M2P.BackColor = Color.FromArgb(CInt(data(7)))
            M2C1.BackColor = Color.FromArgb(CInt(data(7)))  '2nd button bg 1
            M2C2.BackColor = Color.FromArgb(CInt(data(7)))   '2nd button bg 2
            M2C3.BackColor = Color.FromArgb(CInt(data(7)))   '2nd button bg 3
            M2C4.BackColor = Color.FromArgb(CInt(data(7)))   '2nd button bg 4
            GBG.BackColor = Color.FromArgb(CInt(data(8)))
            GP.BackColor = Color.FromArgb(CInt(data(8))) 'grid text - bumpers, main
            MTP.BackColor = Color.FromArgb(CInt(data(9)))
            ' From index 9 on, the first control of a group still takes BackColor while the rest
            ' take ForeColor. Index 9 feeds thirteen text controls.
            MT1.ForeColor = Color.FromArgb(CInt(data(9)))
            MT2.ForeColor = Color.FromArgb(CInt(data(9)))   'the 'main menu' text color
            MT3.ForeColor = Color.FromArgb(CInt(data(9)))
            MT4.ForeColor = Color.FromArgb(CInt(data(9)))
            MT5.ForeColor = Color.FromArgb(CInt(data(9)))   'the 'main menu' text color
            MT6.ForeColor = Color.FromArgb(CInt(data(9)))
            MT7.ForeColor = Color.FromArgb(CInt(data(9)))
            MT8.ForeColor = Color.FromArgb(CInt(data(9)))   'the 'main menu' text color
            MT9.ForeColor = Color.FromArgb(CInt(data(9)))
            MT10.ForeColor = Color.FromArgb(CInt(data(9)))
            MT11.ForeColor = Color.FromArgb(CInt(data(9))) 'border color
            MT12.ForeColor = Color.FromArgb(CInt(data(9)))  'border color
            MT13.ForeColor = Color.FromArgb(CInt(data(9)))
            ' Index 10 mixes the two properties: HT2 gets the value as BackColor while HT1 and HT3
            ' get it as ForeColor.
            HP.BackColor = Color.FromArgb(CInt(data(10)))
            HT1.ForeColor = Color.FromArgb(CInt(data(10)))
            HT2.BackColor = Color.FromArgb(CInt(data(10)))
            HT3.ForeColor = Color.FromArgb(CInt(data(10)))
            HTP.BackColor = Color.FromArgb(CInt(data(11)))
            H2T.ForeColor = Color.FromArgb(CInt(data(11)))
            MOP.BackColor = Color.FromArgb(CInt(data(12)))
            MOT.ForeColor = Color.FromArgb(CInt(data(12)))
            ' Index 13 drives eighteen text controls. If it fails, I1P and every control in
            ' earlier groups keep the new colours already applied.
            I1P.BackColor = Color.FromArgb(CInt(data(13)))
            I1T1.ForeColor = Color.FromArgb(CInt(data(13)))
            I1T2.ForeColor = Color.FromArgb(CInt(data(13)))
            I1T3.ForeColor = Color.FromArgb(CInt(data(13)))
            I1T4.ForeColor = Color.FromArgb(CInt(data(13)))
            I1T5.ForeColor = Color.FromArgb(CInt(data(13)))
            I1T6.ForeColor = Color.FromArgb(CInt(data(13)))
            I1T7.ForeColor = Color.FromArgb(CInt(data(13)))
            I1T8.ForeColor = Color.FromArgb(CInt(data(13)))
            I1T9.ForeColor = Color.FromArgb(CInt(data(13)))
            I1T10.ForeColor = Color.FromArgb(CInt(data(13)))
            I1T11.ForeColor = Color.FromArgb(CInt(data(13)))
            I1T12.ForeColor = Color.FromArgb(CInt(data(13)))
            I1T13.ForeColor = Color.FromArgb(CInt(data(13)))
            I1T14.ForeColor = Color.FromArgb(CInt(data(13)))
            I1T15.ForeColor = Color.FromArgb(CInt(data(13)))
            I1T16.ForeColor = Color.FromArgb(CInt(data(13)))
            I1T17.ForeColor = Color.FromArgb(CInt(data(13)))
            I1T18.ForeColor = Color.FromArgb(CInt(data(13)))
            I2P.BackColor = Color.FromArgb(CInt(data(14)))
            I2T1.ForeColor = Color.FromArgb(CInt(data(14)))
            I2T2.ForeColor = Color.FromArgb(CInt(data(14)))
            I3P.BackColor = Color.FromArgb(CInt(data(15)))
            I3T.ForeColor = Color.FromArgb(CInt(data(15))) 'img selections hover default
            I4P.BackColor = Color.FromArgb(CInt(data(16)))
            I4T1.ForeColor = Color.FromArgb(CInt(data(16)))
            I4T2.ForeColor = Color.FromArgb(CInt(data(16))) 'color picker hover default
            ' Indices 17 to 21 follow the same pair pattern: one BackColor target, then one to
            ' three ForeColor targets.
            ATTP.BackColor = Color.FromArgb(CInt(data(17)))
            ATT1.ForeColor = Color.FromArgb(CInt(data(17)))
            ATT2.ForeColor = Color.FromArgb(CInt(data(17)))
            ATT3.ForeColor = Color.FromArgb(CInt(data(17))) 'accent tool tip
            ITTP.BackColor = Color.FromArgb(CInt(data(18)))
            ITT1.ForeColor = Color.FromArgb(CInt(data(18))) 'importend tool tip
            FMP.BackColor = Color.FromArgb(CInt(data(19)))
            FM.ForeColor = Color.FromArgb(CInt(data(19))) 'frame main 
            IGP.BackColor = Color.FromArgb(CInt(data(20)))
            IGT.ForeColor = Color.FromArgb(CInt(data(20))) 'image grid 0
            OP.BackColor = Color.FromArgb(CInt(data(21)))
            OT.ForeColor = Color.FromArgb(CInt(data(21))) 'options
            ' Index 22 is the highest one read, so a file with 22 or fewer lines throws an
            ' IndexOutOfRangeException at this point. Any lines after index 22, including an empty
            ' one left by a trailing newline, are ignored.
            OfP.BackColor = Color.FromArgb(CInt(data(22))) 'OF background
        End If
    End Sub
End Class
