' Gives a form for choosing post-processing filter settings and saving them as filters.ini in the
' game's Data\Postproc folder, or deleting that file again. Both buttons find the game folder the
' same way, from the GameDir value under the game's key in HKEY_CURRENT_USER, and stop with a
' message when it is missing. Button1 empties the file and then appends ten identical [pack_N]
' sections built from eight check boxes and eight numeric boxes, while Button2 removes the file.
' The menu items close the form or open the About and Help dialogs, and the link label opens a web
' page.
Imports System.IO

Public Class Form1

    ''' <summary>
    ''' Runs when the form first loads, before it is shown, so the label already holds the version
    ''' the first time the user sees it.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LabelVersion.Text = "Version " & My.Application.Info.Version.ToString
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Any exception from VisitLink, for example Process.Start failing to open the link, is
        ' caught here and reported in a message box instead of ending the program.
        Try
            VisitLink()
        Catch ex As Exception
            ' The exception details are dropped, and the user sees only this fixed text.
            MessageBox.Show("Unable to open link that was clicked.")
        End Try
    End Sub

    'This code just opens the link...
    Sub VisitLink()
        ' Change the color of the link text by setting LinkVisited
        ' to True.
        LinkLabel1.LinkVisited = True
        'Call the Process.Start method to open the default browser
        'with a URL:
        System.Diagnostics.Process.Start("http://www.partner-site.example/index.php?ref=139")
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        ' Closing this way goes through the normal FormClosing and FormClosed events, the same as
        ' the window's close button.
        Me.Close()
    End Sub


    ''' <summary>
    ''' This handler belongs to the menu item captioned "About" and opens AboutBox1. The item
    ''' captioned "Help" is HelpToolStripMenuItem1, handled further down.
    ''' </summary>
    Private Sub AboutToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem1.Click
        ' Show AboutBox1 as a modal dialog box.
        Dim AboutBox As New AboutBox1
        ' ShowDialog blocks this handler until the user closes the About box, and the main form
        ' can't be used meanwhile.
        AboutBox.ShowDialog()

    End Sub

    ''' <summary>
    ''' Writes filters.ini from the current state of the sixteen controls. The steps run in a fixed
    ''' order: find the folder, make sure it exists, empty the file, then append every section. Each
    ''' click therefore leaves one fresh copy of the settings rather than adding to an old one.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Read value of GameDir REG_SZ value in the RegKey 'HKEY_CURRENT_USER\Software\Lionhead Studios Ltd\TheMovies'
        Dim GameDir As String = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Lionhead Studios Ltd\TheMovies", "GameDir", Nothing)

        Dim filtersPath As String = ""
        ' The file name is fixed here and again in Button2, so both must change together.
        Dim filtersIni As String = "filters.ini"
        ' When the GameDir registry value is missing, GetValue returns Nothing: say so and touch
        ' no folder or file.
        If GameDir Is Nothing Then
            MessageBox.Show("Unable to find the game's folder.")
            Exit Sub
        End If
        ' CombinePath puts a backslash between the parts, so a GameDir of C:\Game gives
        ' C:\Game\Data\Postproc.
        filtersPath = My.Computer.FileSystem.CombinePath(GameDir, "Data\Postproc")

        ' Create the full file path
        Dim filepath As String = My.Computer.FileSystem.CombinePath(filtersPath, filtersIni)

        ' Actually create the dir.  If it's already there, it doesn't do anything
        ' but doesn't throw an exception either.
        My.Computer.FileSystem.CreateDirectory(filtersPath)

        'This will create the file if it does not exist. If it does exist it will overwrite with a blank file
        Dim fs As FileStream = File.Create(filepath)
        ' Close the file
        fs.Close()

        'Output to filters.ini, setup variables for each filter setting...
        Dim Blur() As String = {"Blur =", CheckBox1.CheckState}
        ' Like Blur above, assigning a CheckState to a String element turns the enum into its
        ' number. An unchecked box gives "0" and a checked one "1", and String.Join later turns
        ' {"Blur =", "1"} into the line "Blur = 1".
        Dim BlackAndWhite() As String = {"BlackAndWhite =", CheckBox2.CheckState}
        Dim TwoColour() As String = {"2Colour =", CheckBox3.CheckState}
        Dim Shake() As String = {"Shake =", CheckBox4.CheckState}
        Dim Crank() As String = {"Crank =", CheckBox5.CheckState}
        Dim VSync() As String = {"VSync =", CheckBox6.CheckState}
        Dim AntiqueWhite() As String = {"Antiquewhite =", CheckBox7.CheckState}
        Dim HandColour() As String = {"HandColour =", CheckBox8.CheckState}
        ' Each Decimal keeps its scale and is written with a dot as its decimal separator,
        ' whatever the culture. Every box runs from 0 to 1 in steps of 0.01 or 0.1. For
        ' example, Contrast starts at 0.5 and one step up gives 0.51.
        Dim EdgeFade() As String = {"EdgeFade =", NumericUpDown1.Value.ToString(Globalization.CultureInfo.InvariantCulture)}
        ' For Grain set to 0.3 the array is {"Grain =", "0.3"}, and the line written for it is
        ' "Grain = 0.3".
        Dim Grain() As String = {"Grain =", NumericUpDown2.Value.ToString(Globalization.CultureInfo.InvariantCulture)}
        Dim Scratch() As String = {"Scratch =", NumericUpDown3.Value.ToString(Globalization.CultureInfo.InvariantCulture)}
        Dim Hair() As String = {"Hair =", NumericUpDown4.Value.ToString(Globalization.CultureInfo.InvariantCulture)}
        Dim CigaretteHoles() As String = {"CigaretteHoles =", NumericUpDown5.Value.ToString(Globalization.CultureInfo.InvariantCulture)}
        Dim Blotch() As String = {"Blotch =", NumericUpDown6.Value.ToString(Globalization.CultureInfo.InvariantCulture)}
        Dim Contrast() As String = {"Contrast =", NumericUpDown7.Value.ToString(Globalization.CultureInfo.InvariantCulture)}
        Dim Brightness() As String = {"Brightness =", NumericUpDown8.Value.ToString(Globalization.CultureInfo.InvariantCulture)}


        ' Write the ini file in the appropriate locations....
        Dim fw As System.IO.StreamWriter
        ' Append is True, but File.Create above has already emptied the file, so the writer starts
        ' at an empty file. Without that truncation, each click would add another ten sections
        ' below the old ones.
        fw = My.Computer.FileSystem.OpenTextFileWriter(filepath, True)

        ' These four #-prefixed lines and the blank line after them come before the first section
        ' header and hold no key.
        fw.WriteLine("#When there are no tech. packs researched, pack_1 is used.")
        fw.WriteLine("#When pack 1 is researched, pack_2 is used, and so on.")
        fw.WriteLine("#The max. pack is therfore pack_10.")
        fw.WriteLine("#(There are 9 in the game, found in C:\movies\dev\Build\data\ResearchPacks)")
        fw.WriteLine("")
        ' Each of the ten sections holds the same sixteen lines in the same order, all taken from
        ' the arrays above, so every pack gets identical values. Giving one pack its own values
        ' would mean building separate arrays for it. Note that the key order here differs from
        ' the order in which the arrays are declared.
        fw.WriteLine("[pack_1]")
        fw.WriteLine(String.Join(" ", Blur))
        fw.WriteLine(String.Join(" ", BlackAndWhite))
        fw.WriteLine(String.Join(" ", EdgeFade))
        fw.WriteLine(String.Join(" ", Grain))
        fw.WriteLine(String.Join(" ", Scratch))
        fw.WriteLine(String.Join(" ", VSync))
        fw.WriteLine(String.Join(" ", Hair))
        fw.WriteLine(String.Join(" ", Blotch))
        fw.WriteLine(String.Join(" ", AntiqueWhite))
        fw.WriteLine(String.Join(" ", TwoColour))
        fw.WriteLine(String.Join(" ", HandColour))
        fw.WriteLine(String.Join(" ", CigaretteHoles))
        fw.WriteLine(String.Join(" ", Shake))
        fw.WriteLine(String.Join(" ", Contrast))
        fw.WriteLine(String.Join(" ", Brightness))
        fw.WriteLine(String.Join(" ", Crank))
        fw.WriteLine("")
        ' Same sixteen lines as pack_1, preceded by a blank separator line like every later
        ' section.
        fw.WriteLine("[pack_2]")
        fw.WriteLine(String.Join(" ", Blur))
        fw.WriteLine(String.Join(" ", BlackAndWhite))
        fw.WriteLine(String.Join(" ", EdgeFade))
        fw.WriteLine(String.Join(" ", Grain))
        fw.WriteLine(String.Join(" ", Scratch))
        fw.WriteLine(String.Join(" ", VSync))
        fw.WriteLine(String.Join(" ", Hair))
        fw.WriteLine(String.Join(" ", Blotch))
        fw.WriteLine(String.Join(" ", AntiqueWhite))
        fw.WriteLine(String.Join(" ", TwoColour))
        fw.WriteLine(String.Join(" ", HandColour))
        fw.WriteLine(String.Join(" ", CigaretteHoles))
        fw.WriteLine(String.Join(" ", Shake))
        fw.WriteLine(String.Join(" ", Contrast))
        fw.WriteLine(String.Join(" ", Brightness))
        fw.WriteLine(String.Join(" ", Crank))
        fw.WriteLine("")
        fw.WriteLine("[pack_3]")
        fw.WriteLine(String.Join(" ", Blur))
        fw.WriteLine(String.Join(" ", BlackAndWhite))
        fw.WriteLine(String.Join(" ", EdgeFade))
        fw.WriteLine(String.Join(" ", Grain))
        fw.WriteLine(String.Join(" ", Scratch))
        fw.WriteLine(String.Join(" ", VSync))
        fw.WriteLine(String.Join(" ", Hair))
        fw.WriteLine(String.Join(" ", Blotch))
        fw.WriteLine(String.Join(" ", AntiqueWhite))
        fw.WriteLine(String.Join(" ", TwoColour))
        fw.WriteLine(String.Join(" ", HandColour))
        fw.WriteLine(String.Join(" ", CigaretteHoles))
        fw.WriteLine(String.Join(" ", Shake))
        fw.WriteLine(String.Join(" ", Contrast))
        fw.WriteLine(String.Join(" ", Brightness))
        fw.WriteLine(String.Join(" ", Crank))
        fw.WriteLine("")
        fw.WriteLine("[pack_4]")
        fw.WriteLine(String.Join(" ", Blur))
        fw.WriteLine(String.Join(" ", BlackAndWhite))
        fw.WriteLine(String.Join(" ", EdgeFade))
        fw.WriteLine(String.Join(" ", Grain))
        fw.WriteLine(String.Join(" ", Scratch))
        fw.WriteLine(String.Join(" ", VSync))
        fw.WriteLine(String.Join(" ", Hair))
        fw.WriteLine(String.Join(" ", Blotch))
        fw.WriteLine(String.Join(" ", AntiqueWhite))
        fw.WriteLine(String.Join(" ", TwoColour))
        fw.WriteLine(String.Join(" ", HandColour))
        fw.WriteLine(String.Join(" ", CigaretteHoles))
        fw.WriteLine(String.Join(" ", Shake))
        fw.WriteLine(String.Join(" ", Contrast))
        fw.WriteLine(String.Join(" ", Brightness))
        fw.WriteLine(String.Join(" ", Crank))
        fw.WriteLine("")
        fw.WriteLine("[pack_5]")
        fw.WriteLine(String.Join(" ", Blur))
        fw.WriteLine(String.Join(" ", BlackAndWhite))
        fw.WriteLine(String.Join(" ", EdgeFade))
        fw.WriteLine(String.Join(" ", Grain))
        fw.WriteLine(String.Join(" ", Scratch))
        fw.WriteLine(String.Join(" ", VSync))
        fw.WriteLine(String.Join(" ", Hair))
        fw.WriteLine(String.Join(" ", Blotch))
        fw.WriteLine(String.Join(" ", AntiqueWhite))
        fw.WriteLine(String.Join(" ", TwoColour))
        fw.WriteLine(String.Join(" ", HandColour))
        fw.WriteLine(String.Join(" ", CigaretteHoles))
        fw.WriteLine(String.Join(" ", Shake))
        fw.WriteLine(String.Join(" ", Contrast))
        fw.WriteLine(String.Join(" ", Brightness))
        fw.WriteLine(String.Join(" ", Crank))
        fw.WriteLine("")
        fw.WriteLine("[pack_6]")
        fw.WriteLine(String.Join(" ", Blur))
        fw.WriteLine(String.Join(" ", BlackAndWhite))
        fw.WriteLine(String.Join(" ", EdgeFade))
        fw.WriteLine(String.Join(" ", Grain))
        fw.WriteLine(String.Join(" ", Scratch))
        fw.WriteLine(String.Join(" ", VSync))
        fw.WriteLine(String.Join(" ", Hair))
        fw.WriteLine(String.Join(" ", Blotch))
        fw.WriteLine(String.Join(" ", AntiqueWhite))
        fw.WriteLine(String.Join(" ", TwoColour))
        fw.WriteLine(String.Join(" ", HandColour))
        fw.WriteLine(String.Join(" ", CigaretteHoles))
        fw.WriteLine(String.Join(" ", Shake))
        fw.WriteLine(String.Join(" ", Contrast))
        fw.WriteLine(String.Join(" ", Brightness))
        fw.WriteLine(String.Join(" ", Crank))
        fw.WriteLine("")
        fw.WriteLine("[pack_7]")
        fw.WriteLine(String.Join(" ", Blur))
        fw.WriteLine(String.Join(" ", BlackAndWhite))
        fw.WriteLine(String.Join(" ", EdgeFade))
        fw.WriteLine(String.Join(" ", Grain))
        fw.WriteLine(String.Join(" ", Scratch))
        fw.WriteLine(String.Join(" ", VSync))
        fw.WriteLine(String.Join(" ", Hair))
        fw.WriteLine(String.Join(" ", Blotch))
        fw.WriteLine(String.Join(" ", AntiqueWhite))
        fw.WriteLine(String.Join(" ", TwoColour))
        fw.WriteLine(String.Join(" ", HandColour))
        fw.WriteLine(String.Join(" ", CigaretteHoles))
        fw.WriteLine(String.Join(" ", Shake))
        fw.WriteLine(String.Join(" ", Contrast))
        fw.WriteLine(String.Join(" ", Brightness))
        fw.WriteLine(String.Join(" ", Crank))
        fw.WriteLine("")
        fw.WriteLine("[pack_8]")
        fw.WriteLine(String.Join(" ", Blur))
        fw.WriteLine(String.Join(" ", BlackAndWhite))
        fw.WriteLine(String.Join(" ", EdgeFade))
        fw.WriteLine(String.Join(" ", Grain))
        fw.WriteLine(String.Join(" ", Scratch))
        fw.WriteLine(String.Join(" ", VSync))
        fw.WriteLine(String.Join(" ", Hair))
        fw.WriteLine(String.Join(" ", Blotch))
        fw.WriteLine(String.Join(" ", AntiqueWhite))
        fw.WriteLine(String.Join(" ", TwoColour))
        fw.WriteLine(String.Join(" ", HandColour))
        fw.WriteLine(String.Join(" ", CigaretteHoles))
        fw.WriteLine(String.Join(" ", Shake))
        fw.WriteLine(String.Join(" ", Contrast))
        fw.WriteLine(String.Join(" ", Brightness))
        fw.WriteLine(String.Join(" ", Crank))
        fw.WriteLine("")
        fw.WriteLine("[pack_9]")
        fw.WriteLine(String.Join(" ", Blur))
        fw.WriteLine(String.Join(" ", BlackAndWhite))
        fw.WriteLine(String.Join(" ", EdgeFade))
        fw.WriteLine(String.Join(" ", Grain))
        fw.WriteLine(String.Join(" ", Scratch))
        fw.WriteLine(String.Join(" ", VSync))
        fw.WriteLine(String.Join(" ", Hair))
        fw.WriteLine(String.Join(" ", Blotch))
        fw.WriteLine(String.Join(" ", AntiqueWhite))
        fw.WriteLine(String.Join(" ", TwoColour))
        fw.WriteLine(String.Join(" ", HandColour))
        fw.WriteLine(String.Join(" ", CigaretteHoles))
        fw.WriteLine(String.Join(" ", Shake))
        fw.WriteLine(String.Join(" ", Contrast))
        fw.WriteLine(String.Join(" ", Brightness))
        fw.WriteLine(String.Join(" ", Crank))
        fw.WriteLine("")
        ' The last section has no blank line after it, so the file ends with its Crank line.
        fw.WriteLine("[pack_10]")
        fw.WriteLine(String.Join(" ", Blur))
        fw.WriteLine(String.Join(" ", BlackAndWhite))
        fw.WriteLine(String.Join(" ", EdgeFade))
        fw.WriteLine(String.Join(" ", Grain))
        fw.WriteLine(String.Join(" ", Scratch))
        fw.WriteLine(String.Join(" ", VSync))
        fw.WriteLine(String.Join(" ", Hair))
        fw.WriteLine(String.Join(" ", Blotch))
        fw.WriteLine(String.Join(" ", AntiqueWhite))
        fw.WriteLine(String.Join(" ", TwoColour))
        fw.WriteLine(String.Join(" ", HandColour))
        fw.WriteLine(String.Join(" ", CigaretteHoles))
        fw.WriteLine(String.Join(" ", Shake))
        fw.WriteLine(String.Join(" ", Contrast))
        fw.WriteLine(String.Join(" ", Brightness))
        fw.WriteLine(String.Join(" ", Crank))
        ' Close flushes the buffered text to disk and releases the file, so the game or Button2
        ' can open or delete it afterwards.
        fw.Close()

    End Sub

    ''' <summary>
    ''' Removes filters.ini from the game's Data\Postproc folder, leaving the folder itself in
    ''' place.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' This is the same registry lookup as in Button1, and it stops the same way when GameDir
        ' is absent.
        Dim GameDir As String = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Lionhead Studios Ltd\TheMovies", "GameDir", Nothing)
        If GameDir Is Nothing Then
            MessageBox.Show("Unable to find the game's folder.")
            Exit Sub
        End If

        Dim filtersPath As String = ""
        Dim filepath As String = ""
        Dim filtersIni As String = "filters.ini"
        ' The same folder that Button1 writes to.
        filtersPath = My.Computer.FileSystem.CombinePath(GameDir, "Data\Postproc")
        ' This must build the same path as Button1, so that the delete reaches the file that was
        ' written.
        filepath = My.Computer.FileSystem.CombinePath(filtersPath, filtersIni)

        ' DeleteFile throws when the file is missing, so this check makes a click with no file
        ' present do nothing; a second click after a delete is therefore harmless.
        If My.Computer.FileSystem.FileExists(filepath) Then
            ' With only a path given, DeleteFile removes the file directly, without a confirmation
            ' dialog and without sending it to the Recycle Bin.
            My.Computer.FileSystem.DeleteFile(filepath)
        End If
    End Sub

    ''' <summary>
    ''' This handler belongs to the menu item captioned "Help" and opens Form2.
    ''' </summary>
    Private Sub HelpToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripMenuItem1.Click

        ' Show Form2 as a modal dialog box.
        Dim HelpBox As New Form2
        ' As with the About box, this call blocks until the user closes the Help form.
        HelpBox.ShowDialog()
    End Sub
End Class
