Partial Public Class Main
    Inherits System.Windows.Forms.Form

    Private Sub SaveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripMenuItem.Click
        Dim FNum As Integer = FreeFile()
        SaveFileDialog1.Filter = "Steam Paint File (*.sp)|*.sp"
        SaveFileDialog1.Title = "Save Color Scheme"
        ' On cancel no file is opened or written.
        If SaveFileDialog1.ShowDialog = DialogResult.OK Then
            FileOpen(FNum, SaveFileDialog1.FileName, OpenMode.Output)
            ' One signed ARGB integer per line in this fixed order. A reader maps each line to an
            ' area by its position, so reordering or inserting lines changes the file format.
            WriteLine(FNum, BGP.BackColor.ToArgb)
            WriteLine(FNum, FP.BackColor.ToArgb)
            WriteLine(FNum, ATP.BackColor.ToArgb)
            WriteLine(FNum, ITP.BackColor.ToArgb)
            WriteLine(FNum, RCP.BackColor.ToArgb)
            WriteLine(FNum, SRCP.BackColor.ToArgb)
            WriteLine(FNum, M1P.BackColor.ToArgb)
            WriteLine(FNum, M2P.BackColor.ToArgb)
            WriteLine(FNum, GP.BackColor.ToArgb)
            WriteLine(FNum, MTP.BackColor.ToArgb)
            WriteLine(FNum, HP.BackColor.ToArgb)
            WriteLine(FNum, HTP.BackColor.ToArgb)
            WriteLine(FNum, MOP.BackColor.ToArgb)
            WriteLine(FNum, I1P.BackColor.ToArgb)
            WriteLine(FNum, I2P.BackColor.ToArgb)
            WriteLine(FNum, I3P.BackColor.ToArgb)
            WriteLine(FNum, I4P.BackColor.ToArgb)
            WriteLine(FNum, ATTP.BackColor.ToArgb)
            WriteLine(FNum, ITTP.BackColor.ToArgb)
            WriteLine(FNum, FMP.BackColor.ToArgb)
            WriteLine(FNum, IGP.BackColor.ToArgb)
            WriteLine(FNum, OP.BackColor.ToArgb)
            WriteLine(FNum, OfP.BackColor.ToArgb)
            FileClose()


        End If
    End Sub
    ''' <summary>
    ''' Splits a packed color into "R G B" text. Alpha and any higher bits are masked off, so a
    ''' negative ToArgb value still yields three numbers from 0 to 255.
    ''' </summary>
    Function Color_RGB(ByVal Color As Long) As String
        Dim Red As Integer, Green As Integer, Blue As Integer
        Blue = Color And &HFF
        ' For &HFF8040, Blue = &H40 = 64, Green = &H8000 \ 256 = 128 and Red = &HFF0000 \ 65536 =
        ' 255, giving "255 128 64".
        Green = (Color And &HFF00) \ 256
        Red = (Color And &HFF0000) \ 65536
        Return Red & " " & Green & " " & Blue
    End Function

End Class
