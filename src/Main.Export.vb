' Turns the colours and fonts chosen on the main form into a Steam skin folder when the export
' menu item is clicked. The handler copies a base skin from AppDir\bin\base into a working folder
' named after the skin. It appends colour keys to that folder's resource\steamscheme.res through
' numbered-file writes, closes them, and then appends a fonts section with My.Computer.FileSystem
' text appends. Last, it moves the folder into SteamSkinsDir, replacing any skin of that name. The
' Export form stays on screen for the whole run, and its ExProg bar is stepped between stages.
Imports System.IO

Partial Public Class Main
    Inherits System.Windows.Forms.Form

    'Exports the file to a steam skin
    Private Sub ExportToSteamToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ExportToSteamToolStripMenuItem.Click
        ' resFile is assigned only once a name passes the checks. It then names the one file that
        ' both writing styles below add to.
        Dim resFile As String
        ' FreeFile only returns the lowest file number not in use by FileOpen and opens nothing,
        ' so the refused-name branch has no file to close. The same number serves FileOpen and
        ' every WriteLine, and FileClose releases it.
        Dim Handle As Integer = FreeFile() 'Gets free file handle (for writing content to the .res file
        ' Export is shown before the prompt and disposed after End If, so it opens and closes even
        ' when no name is given.
        Export.Show() 'Shows the export form
        Dim SkinName As String = InputBox("Name of your Skin?") 'Asks for the name
        ' InputBox returns an empty string for a blank entry and also for Cancel, so cancelling
        ' ends here too, without copying or writing anything. A name that is not one plain folder
        ' name ("." or "..", a path separator, a character that file names do not allow) ends here
        ' too, so both folders stay inside AppDir and SteamSkinsDir.
        If SkinName.Trim(". ".ToCharArray()) = "" OrElse SkinName.IndexOfAny(Path.GetInvalidFileNameChars()) >= 0 OrElse SkinName <> Path.GetFileName(SkinName) Then
            ' The two dialogs appear one after the other and nothing loops back to the prompt, so
            ' the user picks the menu item again to retry.
            MsgBox("Please Enter a Name!", MsgBoxStyle.Exclamation)
            MsgBox("Steam Paint failed to create Skin!", MsgBoxStyle.Critical, "Error!")
        Else
            'Copies the base to the APPDIR
            My.Computer.FileSystem.CopyDirectory(AppDir & "\bin\base", AppDir & "\" & SkinName)
            ' The path points into the folder just copied from bin\base, so the scheme text
            ' already in the base file stays, and everything below is added after it.
            resFile = AppDir & "\" & SkinName & "\resource\steamscheme.res" 'Open Variable
            ' Append mode puts each write at the end of the copied file rather than replacing its
            ' contents, and it creates the file if the base had none.
            FileOpen(Handle, resFile, OpenMode.Append) 'Opens res for writing
            ' WriteLine wraps the whole string in double quotes. The embedded quote closes the
            ' quote around the key name, and the quote WriteLine adds at the end closes the value.
            ' Every colour gets a fixed 255 after the Color_RGB text.
            WriteLine(Handle, "ClayBG" & ControlChars.Quote & Color_RGB(BGP.BackColor.ToArgb()) & " 255") 'Sets Clay as BGP
            ' A successful export performs ten progress steps: nine in this branch and one after
            ' End If. A refused name performs only that last one.
            Export.ExProg.PerformStep() 'Steps Progressbar
            ' Each key reads the BackColor of its own control at the moment of export. ToArgb
            ' packs that colour into one Integer whose top byte is alpha, and Color_RGB receives
            ' that Integer. The alpha that gets written is the constant 255 instead.
            WriteLine(Handle, "LightClayBG" & ControlChars.Quote & Color_RGB(FP.BackColor.ToArgb()) & " 255") 'Lightclay
            WriteLine(Handle, "TitleBG" & ControlChars.Quote & Color_RGB(ATP.BackColor.ToArgb()) & " 255")
            ' Progress steps sit between groups of one to four colour lines. They only move the
            ' bar and have no effect on what the file holds.
            Export.ExProg.PerformStep()
            WriteLine(Handle, "TitleDimBG" & ControlChars.Quote & Color_RGB(ITP.BackColor.ToArgb()) & " 255")
            WriteLine(Handle, "DarkClayBG" & ControlChars.Quote & Color_RGB(RCP.BackColor.ToArgb()) & " 255")
            Export.ExProg.PerformStep()
            WriteLine(Handle, "HighlightBG" & ControlChars.Quote & Color_RGB(SRCP.BackColor.ToArgb()) & " 255")
            WriteLine(Handle, "ClayEnabled" & ControlChars.Quote & Color_RGB(M1P.BackColor.ToArgb()) & " 255")
            Export.ExProg.PerformStep()
            WriteLine(Handle, "LightClayButton" & ControlChars.Quote & Color_RGB(M2P.BackColor.ToArgb()) & " 255")
            WriteLine(Handle, "GameBG" & ControlChars.Quote & Color_RGB(GP.BackColor.ToArgb()) & " 255")
            WriteLine(Handle, "Bright" & ControlChars.Quote & Color_RGB(MOP.BackColor.ToArgb()) & " 255")
            Export.ExProg.PerformStep()
            WriteLine(Handle, "LightGray" & ControlChars.Quote & Color_RGB(MTP.BackColor.ToArgb()) & " 255")
            WriteLine(Handle, "OffWhite" & ControlChars.Quote & Color_RGB(I1P.BackColor.ToArgb()) & " 255")
            WriteLine(Handle, "DullGreen" & ControlChars.Quote & Color_RGB(I2P.BackColor.ToArgb()) & " 255")
            Export.ExProg.PerformStep()
            WriteLine(Handle, "ClayDisabledText" & ControlChars.Quote & Color_RGB(I3P.BackColor.ToArgb()) & " 255")
            WriteLine(Handle, "DisabledText1" & ControlChars.Quote & Color_RGB(I4P.BackColor.ToArgb()) & " 255")
            WriteLine(Handle, "Highlight" & ControlChars.Quote & Color_RGB(HP.BackColor.ToArgb()) & " 255")
            Export.ExProg.PerformStep()
            WriteLine(Handle, "SelText" & ControlChars.Quote & Color_RGB(HTP.BackColor.ToArgb()) & " 255")
            WriteLine(Handle, "TitleText" & ControlChars.Quote & Color_RGB(ATTP.BackColor.ToArgb()) & " 255")
            WriteLine(Handle, "TitleDimText" & ControlChars.Quote & Color_RGB(ITTP.BackColor.ToArgb()) & " 255")
            Export.ExProg.PerformStep()
            WriteLine(Handle, "FText" & ControlChars.Quote & Color_RGB(FMP.BackColor.ToArgb()) & " 255")
            WriteLine(Handle, "Ingame" & ControlChars.Quote & Color_RGB(IGP.BackColor.ToArgb()) & " 255")
            WriteLine(Handle, "Online" & ControlChars.Quote & Color_RGB(OP.BackColor.ToArgb()) & " 255")
            ' Offline is the last of the 23 colour keys. No step follows it, so the bar next moves
            ' only after the whole fonts section has been written.
            WriteLine(Handle, "Offline" & ControlChars.Quote & Color_RGB(OfP.BackColor.ToArgb()) & " 255")
            ' FileClose with no argument closes every file opened by FileOpen, which leaves the
            ' colour lines fully written. It must come before the appends below, because they
            ' reopen resFile by its path and need those lines already at the end of it.
            FileClose()
            ' By brace count, this brace closes the block the colour keys were appended into,
            ' which the copied base file leaves open. It is written without a line break, so the
            ' next call supplies one.
            My.Computer.FileSystem.WriteAllText(resFile, "}", True)
            My.Computer.FileSystem.WriteAllText(resFile, vbNewLine, True)
            ' From here on, each line goes through WriteAllText with append set to True, and each
            ' call opens, extends and closes resFile. The order of the calls is therefore the
            ' order of the lines in the file.
            My.Computer.FileSystem.WriteAllText(resFile, "///////Fonts" & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "Fonts" & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "{", True)
            ' Each font entry has the same shape: the entry name, a brace, the key 1, a brace,
            ' then Name, tall and weight with optional flags, and two closing braces. Only the
            ' family name and the size come from a chosen font. Weight, underline and the other
            ' flags are fixed text, so bold or italic set on the font itself is not exported.
            My.Computer.FileSystem.WriteAllText(resFile, "Default" & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "{" & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "1" & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "{" & vbNewLine, True)
            ' Font.Name is written as it stands, spaces included, so a family name of two words
            ' gives two words after Name.
            My.Computer.FileSystem.WriteAllText(resFile, "Name " & MFontT.Font.Name & vbNewLine, True)
            ' Font.Size is a Single, and the & conversion uses the current culture. A size of 9
            ' writes "tall 9", and 8.25 writes "tall 8.25", or "tall 8,25" where the comma is the
            ' decimal separator.
            My.Computer.FileSystem.WriteAllText(resFile, "tall " & MFontT.Font.Size & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "weight 0" & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "}" & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "}" & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "DefaultBold" & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "{" & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "1" & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "{" & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "Name " & MFontT.Font.Name & vbNewLine, True)
            ' + binds tighter than &, so the sum is formed first: a size of 9 writes "tall 11",
            ' not "tall 92".
            My.Computer.FileSystem.WriteAllText(resFile, "tall " & MFontT.Font.Size + 2 & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "weight 1000" & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "}" & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "}" & vbNewLine, True)
            ' DefaultUnderline keeps the plain main size but sets weight 800 and adds the
            ' Underline flag, so it differs from Default in more than the underline.
            My.Computer.FileSystem.WriteAllText(resFile, "DefaultUnderline" & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "{" & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "1" & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "{" & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "Name " & MFontT.Font.Name & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "tall " & MFontT.Font.Size & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "weight 800" & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "Underline 1" & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "}" & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "}" & vbNewLine, True)
            ' DefaultSmall, ListSmall and DefaultVerySmall read SFT instead of MFontT, so changing
            ' that control's font alters only these three entries.
            My.Computer.FileSystem.WriteAllText(resFile, "DefaultSmall" & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "{" & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "1" & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "{" & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "Name " & SFT.Font.Name & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "tall " & SFT.Font.Size & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "weight 800" & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "}" & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "}" & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "ListSmall" & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "{" & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "1" & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "{" & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "Name " & SFT.Font.Name & vbNewLine, True)
            ' ListSmall adds 2 to the small size, so a small size of 7 writes "tall 9".
            ' DefaultVerySmall below writes the same size as DefaultSmall.
            My.Computer.FileSystem.WriteAllText(resFile, "tall " & SFT.Font.Size + 2 & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "weight 0" & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "}" & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "}" & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "DefaultVerySmall" & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "{" & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "1" & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "{" & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "Name " & SFT.Font.Name & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "tall " & SFT.Font.Size & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "weight 800" & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "}" & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "}" & vbNewLine, True)
            ' DefaultLarge and MenuLarge are the only entries that read LFT. MenuLarge also adds
            ' weight 600 and AntiAlias 1.
            My.Computer.FileSystem.WriteAllText(resFile, "DefaultLarge" & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "{" & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "1" & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "{" & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "Name " & LFT.Font.Name & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "tall " & LFT.Font.Size & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "weight 0" & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "}" & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "}" & vbNewLine, True)
            ' UiBold and HeadlineLarge both write the main size with weight 1000, so they come out
            ' the same apart from their names.
            My.Computer.FileSystem.WriteAllText(resFile, "UiBold" & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "{" & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "1" & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "{" & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "Name " & MFontT.Font.Name & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "tall " & MFontT.Font.Size & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "weight 1000" & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "}" & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "}" & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "HeadlineLarge" & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "{" & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "1" & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "{" & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "Name " & MFontT.Font.Name & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "tall " & MFontT.Font.Size & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "weight 1000" & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "}" & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "}" & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "UIHeadline" & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "{" & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "1" & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "{" & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "Name " & MFontT.Font.Name & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "tall " & MFontT.Font.Size & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "weight 0" & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "}" & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "}" & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "MenuLarge" & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "{" & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "1" & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "{" & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "Name " & LFT.Font.Name & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "tall " & LFT.Font.Size & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "weight 600" & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "AntiAlias 1" & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "}" & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "}" & vbNewLine, True)
            ' Both Marlett entries are fixed text, with sizes 14 and 16 and Symbol 1, and they
            ' ignore every font control.
            My.Computer.FileSystem.WriteAllText(resFile, "Marlett" & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "{" & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "1" & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "{" & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "Name Marlett" & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "tall 14" & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "weight 0" & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "Symbol 1" & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "}" & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "}" & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "MarlettLarge" & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "{" & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "1" & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "{" & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "Name Marlett" & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "tall 16" & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "weight 0" & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "Symbol 1" & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "}" & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "}" & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "DefaultFixed" & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "{" & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "1" & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "{" & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "Name " & MFontT.Font.Name & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "tall " & MFontT.Font.Size & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "weight 0" & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "}" & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "}" & vbNewLine, True)
            ' The Friends entries that subtract 3 have no lower bound. A size of 9 writes "tall
            ' 6", and a size of 3 or less writes zero or a negative height.
            My.Computer.FileSystem.WriteAllText(resFile, "FriendsSmall" & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "{" & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "1" & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "{" & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "Name " & MFontT.Font.Name & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "tall " & MFontT.Font.Size - 3 & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "weight 800" & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "}" & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "}" & vbNewLine, True)
            ' FriendsMedium is the only Friends entry that writes the plain main size.
            My.Computer.FileSystem.WriteAllText(resFile, "FriendsMedium" & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "{" & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "1" & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "{" & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "Name " & MFontT.Font.Name & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "tall " & MFontT.Font.Size & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "weight 800" & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "}" & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "}" & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "FriendsVerySmall" & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "{" & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "1" & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "{" & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "Name " & MFontT.Font.Name & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "tall " & MFontT.Font.Size - 3 & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "weight 0" & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "}" & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "}" & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "FriendsVerySmallUnderline" & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "{" & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "1" & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "{" & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "Name " & MFontT.Font.Name & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "tall " & MFontT.Font.Size - 3 & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "weight 0" & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "Underline 1" & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "}" & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "}" & vbNewLine, True)
            ' OverlayTaskBarFont gets the largest derived size, the main size plus 3 at weight
            ' 1000, so a size of 9 writes "tall 12".
            My.Computer.FileSystem.WriteAllText(resFile, "OverlayTaskBarFont" & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "{" & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "1" & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "{" & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "Name " & MFontT.Font.Name & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "tall " & MFontT.Font.Size + 3 & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "weight 1000" & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "}" & vbNewLine, True)
            My.Computer.FileSystem.WriteAllText(resFile, "}" & vbNewLine, True)
            ' This brace closes the Fonts block opened before Default. By brace count, every font
            ' entry is balanced on its own, so this line and the next are the only extra closers.
            My.Computer.FileSystem.WriteAllText(resFile, "}" & vbNewLine, True)
            ' By brace count, the last brace closes an outer block left open by the copied base
            ' file around both the colours and the fonts.
            My.Computer.FileSystem.WriteAllText(resFile, "}" & vbNewLine, True)
            ' This ninth step comes after every write to resFile and before the folder is moved.
            Export.ExProg.PerformStep()
            ' The skin is built under AppDir and moved only once it is complete, so this handler
            ' never places a half-written skin in SteamSkinsDir.
            If Not My.Computer.FileSystem.DirectoryExists(SteamSkinsDir & "\" & SkinName) Then
                My.Computer.FileSystem.MoveDirectory(AppDir & "\" & SkinName, SteamSkinsDir & "\" & SkinName)
            Else
                ' An existing skin of the same name is removed with all its contents, so nothing
                ' from an earlier export or from later edits remains beside the new files.
                My.Computer.FileSystem.DeleteDirectory(SteamSkinsDir & "\" & SkinName, FileIO.DeleteDirectoryOption.DeleteAllContents)
                ' After either move, AppDir holds no folder of this name, so the next export with
                ' the same name starts again from a fresh copy of bin\base.
                My.Computer.FileSystem.MoveDirectory(AppDir & "\" & SkinName, SteamSkinsDir & "\" & SkinName)

            End If
            ' This message is reached only after the move, so it follows a finished folder in
            ' SteamSkinsDir.
            MsgBox("The Skin has been" & vbCr & "created succesfully!", MsgBoxStyle.Exclamation)
        End If
        ' Runs on both branches. This is the tenth step of a successful export and the only step
        ' after a refused name.
        Export.ExProg.PerformStep()
        ' Dispose, as Close does to a shown modeless form (Mono's disabled form ignores Close).
        Export.Dispose()
    End Sub
End Class
