Imports System.IO

''' <summary>
''' Reference window. Each model menu item writes one fixed line into TextBox1. Each error-code item
''' shows a message box. The two Extract items write embedded resources to disk.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' Runs once, when the form first loads and before it is shown. Only a WebException from the
    ''' update check is caught. Any other exception thrown inside checkforupdates, for example while
    ''' reading the response body, is not caught here and leaves this handler.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The check runs synchronously inside Load, so the window does not appear until the
        ' request completes. GetResponse raises WebException on a connection failure or an error
        ' status code; the window then opens without the check.
        Try
            ' When the downloaded text lacks the local version, the check closes this form from
            ' inside Load. Startup therefore either carries on to the menus or ends here,
            ' depending on what the server returned.
            Call checkforupdates()
        Catch ex As Net.WebException
        End Try
    End Sub


    ''' <summary>
    ''' Fetches Update.txt from the update server and compares its text with this build's
    ''' ProductVersion. On a mismatch it announces a new version, opens the download address and
    ''' closes the form. It runs on the UI thread and returns nothing, so its outcome shows only
    ''' through the message box and the closed window.
    ''' </summary>
    Sub checkforupdates()
        ' The body served at this address is compared as plain text, so it must contain the exact
        ' version string of the current release.
        ' SKUMODELS_UPDATE_SERVER holds the server's base address, ending in "/".
        Dim updateserver As String = If(Environment.GetEnvironmentVariable("SKUMODELS_UPDATE_SERVER"), "https://updates.example/")
        ' The If above uses the environment variable whenever it is set and falls back to the
        ' built-in base only when it is unset. The file name is appended with no separator, so the
        ' trailing slash of the base keeps the two parts apart. Assigning WebRequest.Create's
        ' result to an HttpWebRequest relies on an implicit narrowing conversion, which succeeds
        ' only for http and https addresses.
        Dim updateurl As Net.HttpWebRequest = Net.WebRequest.Create(updateserver & "Update.txt")
        ' GetResponse blocks until the server answers. No Timeout is set, so the HttpWebRequest
        ' default of 100 seconds limits how long the window can stay hidden during startup.
        Dim Response As Net.HttpWebResponse = updateurl.GetResponse()
        ' With no encoding given, StreamReader looks for a byte order mark and otherwise decodes
        ' as UTF-8. It does not use any charset the server declares.
        Dim reader As System.IO.StreamReader = New System.IO.StreamReader(Response.GetResponseStream)
        ' The whole body, line breaks included, becomes one string. The pattern below searches all
        ' of it, so the accepted version may sit on any line of the remote file.
        Dim onlineversion As String = reader.ReadToEnd
        ' Closing the reader also closes the response stream it wraps. The response itself is
        ' closed next to release the connection.
        reader.Close()
        Response.Close()
        Dim localversion As String = Application.ProductVersion


        ' Any occurrence of the local ProductVersion in the downloaded body, not part of a longer
        ' version number, counts as current. The remote file may therefore carry several accepted
        ' versions or extra text. When it matches, nothing happens and the form opens normally.
        If System.Text.RegularExpressions.Regex.IsMatch(onlineversion, "(?<!\d\.?)" & System.Text.RegularExpressions.Regex.Escape(localversion) & "(?!\.?\d)") Then


        Else

            ' Any body without the local version leads here, whether the server lists a newer
            ' release, an older one or no version at all. MsgBox blocks, so the browser opens only
            ' after the user dismisses this message.
            MsgBox("New version avaible, starting download", MsgBoxStyle.Information)

            ' Process.Start with a URL hands it to the shell, which opens it in the default
            ' browser. The download itself happens outside this program.
            System.Diagnostics.Process.Start(updateserver & "SKUModels.exe")
            ' Closing the startup form ends the application, so an outdated copy stops right after
            ' handing off the download.
            Me.Close()
        End If

    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub PS3FatAlphaSeriesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PS3FatAlphaSeriesToolStripMenuItem.Click


    End Sub

    ''' <summary>
    ''' The F, I, N and O handlers write this same padded never-released text. A change to its
    ''' wording or padding has to be made in all five.
    ''' </summary>
    Private Sub CECHDxxToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CECHDxxToolStripMenuItem.Click
        TextBox1.Text = "                                          sku never released"
    End Sub

    ''' <summary>
    ''' The A, C and E handlers set this identical two-NAND line with minimum 1.00.
    ''' </summary>
    Private Sub CECHAxxToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CECHAxxToolStripMenuItem.Click
        ' The leading spaces position the text inside the left-aligned, 347-pixel read-only box.
        ' Shorter messages carry more padding, so keep the padding in step when a message changes
        ' length.
        TextBox1.Text = "                     2x 128MB NAND | Min Downgradable : 1.00"
    End Sub

    Private Sub CECHBxxToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CECHBxxToolStripMenuItem.Click
        TextBox1.Text = "                     2x 128MB NAND | Min Downgradable : 1.00|"
    End Sub

    Private Sub CECHCxxToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CECHCxxToolStripMenuItem.Click
        TextBox1.Text = "                     2x 128MB NAND | Min Downgradable : 1.00"
    End Sub

    Private Sub CECHExxToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CECHExxToolStripMenuItem.Click
        TextBox1.Text = "                     2x 128MB NAND | Min Downgradable : 1.00"
    End Sub

    Private Sub CECHFxxToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CECHFxxToolStripMenuItem.Click
        TextBox1.Text = "                                          sku never released"
    End Sub

    ''' <summary>
    ''' Nothing in this class reads TextBox1 back. The text after each colon, including the OR
    ''' alternatives here, is therefore free-form display text rather than a value the program
    ''' parses.
    ''' </summary>
    Private Sub CECHGxxToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CECHGxxToolStripMenuItem.Click
        TextBox1.Text = "               2x 128MB NAND | Min Downgradable : 1.90 OR 2.30"
    End Sub

    Private Sub CECHHxxToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CECHHxxToolStripMenuItem.Click
        TextBox1.Text = "               1x 16MB NOR | Min Downgradable : 1.90 OR 2.30"
    End Sub

    Private Sub CECHIxxToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CECHIxxToolStripMenuItem.Click
        TextBox1.Text = "                                          sku never released"
    End Sub

    Private Sub CECHJxxToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CECHJxxToolStripMenuItem.Click
        TextBox1.Text = "               1x 16MB NOR | Min Downgradable : 2.30"
    End Sub

    Private Sub CECHKxxToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CECHKxxToolStripMenuItem.Click
        TextBox1.Text = "               1x 16MB NOR | Min Downgradable : 2.16 OR 2.30"
    End Sub

    Private Sub CECHLxxToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CECHLxxToolStripMenuItem.Click
        TextBox1.Text = "               1x 16MB NOR | Min Downgradable : 2.30 OR 2.45"
    End Sub

    ''' <summary>
    ''' A dash follows the colon where no version number is given. The Q handler writes the same
    ''' text, trailing space included.
    ''' </summary>
    Private Sub CECHMxxToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CECHMxxToolStripMenuItem.Click
        TextBox1.Text = "               1x 16MB NOR | Min Downgradable : - "
    End Sub

    Private Sub CECHNxxToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CECHNxxToolStripMenuItem.Click
        TextBox1.Text = "                                          sku never released"
    End Sub

    Private Sub CECHOxxToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CECHOxxToolStripMenuItem.Click
        TextBox1.Text = "                                          sku never released"
    End Sub

    Private Sub CECHPxxToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CECHPxxToolStripMenuItem.Click
        TextBox1.Text = "               1x 16MB NOR | Min Downgradable : 2.45"
    End Sub

    Private Sub CECHQxxToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CECHQxxToolStripMenuItem.Click
        TextBox1.Text = "               1x 16MB NOR | Min Downgradable : - "
    End Sub

    ''' <summary>
    ''' This line has wider padding than the other NOR lines and names 2.70, while the B handler for
    ''' the same series shows 2.45.
    ''' </summary>
    Private Sub CECH20xxAToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CECH20xxAToolStripMenuItem.Click
        TextBox1.Text = "                       1x 16MB NOR | Min Downgradable : 2.70"
    End Sub

    Private Sub CECH20xxBToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CECH20xxBToolStripMenuItem.Click
        TextBox1.Text = "               1x 16MB NOR | Min Downgradable : 2.45"
    End Sub

    Private Sub CECH21xxAToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CECH21xxAToolStripMenuItem.Click
        TextBox1.Text = "               1x 16MB NOR | Min Downgradable : 3.20 OR 3.40"
    End Sub

    Private Sub CECH21xxBToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CECH21xxBToolStripMenuItem.Click
        TextBox1.Text = "               1x 16MB NOR | Min Downgradable : 3.20 OR 3.40"
    End Sub

    Private Sub CECH25xxAToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CECH25xxAToolStripMenuItem.Click
        TextBox1.Text = "               1x 16MB NOR | Min Downgradable : 3.40"
    End Sub

    Private Sub CECH25xxBToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CECH25xxBToolStripMenuItem.Click
        TextBox1.Text = "               1x 16MB NOR | Min Downgradable : 3.40"
    End Sub

    ''' <summary>
    ''' The trailing numbers 1 to 5 make the six CECH25xxA items and their B twins distinct fields.
    ''' Handler by handler, the pairs show 3.40, 3.40 OR 3.50, 3.50, 3.56, 3.56 and 3.60.
    ''' </summary>
    Private Sub CECH25xxAToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CECH25xxAToolStripMenuItem1.Click
        TextBox1.Text = "               1x 16MB NOR | Min Downgradable : 3.40 OR 3.50"
    End Sub

    Private Sub CECH25xxBToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CECH25xxBToolStripMenuItem1.Click
        TextBox1.Text = "               1x 16MB NOR | Min Downgradable : 3.40 OR 3.50"
    End Sub

    Private Sub CECH25xxAToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CECH25xxAToolStripMenuItem2.Click
        TextBox1.Text = "               1x 16MB NOR | Min Downgradable : 3.50"
    End Sub

    Private Sub CECH25xxBToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CECH25xxBToolStripMenuItem2.Click
        TextBox1.Text = "               1x 16MB NOR | Min Downgradable : 3.50"
    End Sub

    Private Sub CECH25xxAToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CECH25xxAToolStripMenuItem3.Click
        TextBox1.Text = "               1x 16MB NOR | Min Downgradable : 3.56"
    End Sub

    Private Sub CECH25xxBToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CECH25xxBToolStripMenuItem3.Click
        TextBox1.Text = "               1x 16MB NOR | Min Downgradable : 3.56"
    End Sub

    Private Sub CECH25xxAToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CECH25xxAToolStripMenuItem4.Click
        TextBox1.Text = "               1x 16MB NOR | Min Downgradable : 3.56"
    End Sub

    Private Sub CECH25xxBToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CECH25xxBToolStripMenuItem4.Click
        TextBox1.Text = "               1x 16MB NOR | Min Downgradable : 3.56"
    End Sub

    Private Sub CECH25xxAToolStripMenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CECH25xxAToolStripMenuItem5.Click
        TextBox1.Text = "               1x 16MB NOR | Min Downgradable : 3.60"
    End Sub

    Private Sub CECH25xxBToolStripMenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CECH25xxBToolStripMenuItem5.Click
        TextBox1.Text = "               1x 16MB NOR | Min Downgradable : 3.60"
    End Sub

    ''' <summary>
    ''' The 30xx pair shows the same 3.60 minimum as the last 25xx pair.
    ''' </summary>
    Private Sub CECH30xxAToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CECH30xxAToolStripMenuItem.Click
        TextBox1.Text = "               1x 16MB NOR | Min Downgradable : 3.60"
    End Sub

    Private Sub CECH30xxBToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CECH30xxBToolStripMenuItem.Click
        TextBox1.Text = "               1x 16MB NOR | Min Downgradable : 3.60"
    End Sub

    Private Sub CECH40xxAToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CECH40xxAToolStripMenuItem.Click
        TextBox1.Text = "               16GB EMMC NOR | Min Downgradable : 4.25"
    End Sub

    ''' <summary>
    ''' The trailing question mark is part of the displayed text, as on the 42xx and 43xx lines
    ''' below. No code interprets it.
    ''' </summary>
    Private Sub CECH40xxBToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CECH40xxBToolStripMenuItem.Click
        TextBox1.Text = "               1x 16MB NOR | Min Downgradable : 4.10?"
    End Sub

    Private Sub CECH40xxCToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CECH40xxCToolStripMenuItem.Click
        TextBox1.Text = "               1x 16MB NOR | Min Downgradable : 4.10?"
    End Sub

    ''' <summary>
    ''' CECH42xxA, B and C exist twice, the second set with suffix 1. All six show 4.45?, and all
    ''' but the second C name 1x 16MB NOR; that one names 16GB EMMC instead.
    ''' </summary>
    Private Sub CECH42xxAToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CECH42xxAToolStripMenuItem.Click
        TextBox1.Text = "               1x 16MB NOR | Min Downgradable : 4.45?"
    End Sub

    Private Sub CECH42xxBToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CECH42xxBToolStripMenuItem.Click
        TextBox1.Text = "               1x 16MB NOR | Min Downgradable : 4.45?"
    End Sub

    Private Sub CECH42xxCToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CECH42xxCToolStripMenuItem.Click
        TextBox1.Text = "               1x 16MB NOR | Min Downgradable : 4.45?"
    End Sub

    Private Sub CECH42xxAToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CECH42xxAToolStripMenuItem1.Click
        TextBox1.Text = "               1x 16MB NOR | Min Downgradable : 4.45?"
    End Sub

    Private Sub CECH42xxBToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CECH42xxBToolStripMenuItem1.Click
        TextBox1.Text = "               1x 16MB NOR | Min Downgradable : 4.45?"
    End Sub

    Private Sub CECH42xxCToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CECH42xxCToolStripMenuItem1.Click
        TextBox1.Text = "               16GB EMMC | Min Downgradable : 4.45?"
    End Sub

    ''' <summary>
    ''' Of the 43xx items only A names 16GB EMMC; B and C show the NOR line.
    ''' </summary>
    Private Sub CECH43xxAToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CECH43xxAToolStripMenuItem.Click
        TextBox1.Text = "                16GB EMMC | Min Downgradable : 4.45?"
    End Sub

    Private Sub CECH43xxBToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CECH43xxBToolStripMenuItem.Click
        TextBox1.Text = "               1x 16MB NOR | Min Downgradable : 4.45?"
    End Sub

    Private Sub CECH43xxCToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CECH43xxCToolStripMenuItem.Click
        TextBox1.Text = "               1x 16MB NOR | Min Downgradable : 4.45?"
    End Sub

    ''' <summary>
    ''' Writes the embedded PS3UPDAT resource to PS3UPDAT.PUP beside the executable using the Visual
    ''' Basic file-number functions. The steps are: reserve a number, delete any old copy, open in
    ''' Binary mode, put the bytes, close, then confirm.
    ''' </summary>
    Private Sub ExtractToMyFolderToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExtractToMyFolderToolStripMenuItem.Click
        Dim f1 As Integer                       ' Set variable for the file number.
        ' FreeFile returns an unused number between 1 and 255 and raises an error when all are
        ' taken. It only queries; the number is held once FileOpen uses it.
        f1 = FreeFile()                         ' Get the unused file number.

        ' The file goes into the program's folder; an existing PS3UPDAT.PUP is removed first, since
        ' Binary mode would otherwise keep its tail beyond the resource's length.
        File.Delete(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "PS3UPDAT.PUP"))
        ' File.Delete does nothing when the file is absent, so first and repeated extracts follow
        ' the same path. Binary mode opens for reading and writing and creates the file.
        ' BaseDirectory is the folder holding the executable, so the user needs write access
        ' there.
        FileOpen(f1, Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "PS3UPDAT.PUP"), OpenMode.Binary)

        ' Writes the bytes of the embedded PS3UPDAT resource from the first position of the file.
        FilePut(f1, My.Resources.PS3UPDAT)


        ' Called without arguments, FileClose closes every file opened through FileOpen, not only
        ' f1.
        FileClose()
        ' Reached only when opening and writing raised no exception; an IOException above skips
        ' this message.
        MsgBox("MinVerChk has been extracted to the folder with this application inside.", MsgBoxStyle.Information)

    End Sub

    ''' <summary>
    ''' The extract confirmation calls this file MinVerChk, while the instructions here refer to it
    ''' only by its file name.
    ''' </summary>
    Private Sub InformationMinVerChkToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InformationMinVerChkToolStripMenuItem.Click
        ' The folder names and the file name PS3UPDAT.PUP must match what the Extract item writes.
        MsgBox("Insert USB-Stick, Create a folder called PS3 inside the folder PS3 create a folder UPDATE and put PS3UPDAT.PUP inside, then go to your ps3 and update via mediastorage and you should see your min-downgrade version", MsgBoxStyle.Information)
    End Sub

    ''' <summary>
    ''' ToolStripMenuItem2 through ToolStripMenuItem19 map in menu order to the 18 flasher codes.
    ''' Each item's Text holds the code, for example item 2 shows 01000000 and item 19 shows
    ''' 11001111, so the number in a handler's name is not the code.
    ''' </summary>
    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        ' Each flasher message reads as a cause, then " - ", then one or more remedies separated
        ' by " / ". Items 2 to 5 concern the SD card, and items 2 to 4 also name the bkpps3.bin
        ' file it must hold.
        MsgBox("Failed to initialize TF card - SD card not seated properly / Can't open bkpps3.bin", MsgBoxStyle.Information)

    End Sub

    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click
        MsgBox("Failed to read files in TF card - SD card not seated properly / Can't find bkpps3.bin (Check its file name)", MsgBoxStyle.Information)

    End Sub

    Private Sub ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem4.Click
        ' This message lists a second, separate cause after "or...", tied to switch #6. One code
        ' therefore covers two unrelated conditions.
        MsgBox("Failed to open TF card - SD card not seated properly / Can't find bkpps3.bin (Check its file name), or... cannot find e3_downgrade.bin (Flip switch #6 'Lock / Unlock')", MsgBoxStyle.Information)

    End Sub

    Private Sub ToolStripMenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem5.Click
        MsgBox("Failed to write files to TF card - SD card not seated properly", MsgBoxStyle.Information)

    End Sub

    Private Sub ToolStripMenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem6.Click
        ' Items 6 to 9 share one remedy and differ only in the NOR step that failed: initialize,
        ' read, erase or write. Editing the remedy means editing all four messages.
        MsgBox("Failed to initialize NOR in E3 - Check E3 Linker Pads / Reattach ribbon on E3 - It is not on properly.", MsgBoxStyle.Information)

    End Sub

    Private Sub ToolStripMenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem7.Click
        MsgBox("Failed to read NOR in E3 - Check E3 Linker Pads / Reattach ribbon on E3 - It is not on properly.", MsgBoxStyle.Information)

    End Sub

    Private Sub ToolStripMenuItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem8.Click
        MsgBox("Failed to erase NOR in E3 - Check E3 Linker Pads / Reattach ribbon on E3 - It is not on properly.", MsgBoxStyle.Information)

    End Sub

    Private Sub ToolStripMenuItem9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem9.Click
        MsgBox("Failed to write NOR in E3 - Check E3 Linker Pads / Reattach ribbon on E3 - It is not on properly.", MsgBoxStyle.Information)

    End Sub

    Private Sub ToolStripMenuItem10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem10.Click
        ' Items 10 to 13 cover the console's BIOS. Only item 10 also suggests reattaching the
        ' ribbon; the other three point at the clip alone.
        MsgBox("Failed to initialize PS3 BIOS - Check E3 Linker Pads / Reattach or apply pressure to clip on PS3 / Reattach ribbon on E3 - It is not on properly.", MsgBoxStyle.Information)

    End Sub

    Private Sub ToolStripMenuItem11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem11.Click
        MsgBox("Failed to read PS3 BIOS - Check E3 Linker Pads / Reattach or apply pressure to clip on PS3 - It is not on properly.", MsgBoxStyle.Information)

    End Sub

    Private Sub ToolStripMenuItem12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem12.Click
        MsgBox("Failed to erase PS3 BIOS - Check E3 Linker Pads / Reattach or apply pressure to clip on PS3 - It is not on properly.", MsgBoxStyle.Information)

    End Sub

    Private Sub ToolStripMenuItem13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem13.Click
        MsgBox("Failed to write/erase PS3 BIOS - Check E3 Linker Pads / Reattach or apply pressure to clip on PS3 - It is not on properly.", MsgBoxStyle.Information)

    End Sub

    Private Sub ToolStripMenuItem14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem14.Click
        ' Items 14 and 18 end with the same switch-setting remedy, and item 15 pairs it with a
        ' ribbon check.
        MsgBox("Wrong settings of switches - Check toggle switch - wrong setting", MsgBoxStyle.Information)

    End Sub

    Private Sub ToolStripMenuItem15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem15.Click
        MsgBox("PS3 is operating NOR, E3 Flasher cannot operate at the same time - Check toggle switch - wrong setting / Reattach ribbon on E3", MsgBoxStyle.Information)

    End Sub

    Private Sub ToolStripMenuItem16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem16.Click
        ' Items 16 and 17 report a console that does not fit the backup or the tool, rather than a
        ' connection problem. No hookup remedy follows their dash.
        MsgBox("Not the right PS3 for this backup - Already used e3flasher on 1 console", MsgBoxStyle.Information)

    End Sub

    Private Sub ToolStripMenuItem17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem17.Click
        MsgBox("Wrong PS3 version, not supported at present - Metldr.2 model undowngradable", MsgBoxStyle.Information)

    End Sub

    Private Sub ToolStripMenuItem18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem18.Click
        MsgBox("Wrong function settings - Check toggle switch - wrong setting", MsgBoxStyle.Information)

    End Sub

    Private Sub ToolStripMenuItem19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem19.Click
        MsgBox("Missing Tristate - Check SBE (Tristate) connection on ribbon", MsgBoxStyle.Information)

    End Sub

    ''' <summary>
    ''' Follows the same sequence as the ExtractToMyFolder handler, here for the update resource and
    ''' update.bin. The two handlers share no code, so a change to the extract steps must be made in
    ''' both.
    ''' </summary>
    Private Sub ExtractToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExtractToolStripMenuItem.Click

        Dim f1 As Integer                       ' Set variable for the file number.
        f1 = FreeFile()                         ' Get the unused file number.

        ' Same steps as the PS3UPDAT extract: the program's folder, an existing file removed first,
        ' and the embedded update resource.
        File.Delete(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "update.bin"))
        ' A failure to open or write here, such as in a read-only program folder, leaves the
        ' handler before the confirmation message below.
        FileOpen(f1, Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "update.bin"), OpenMode.Binary)

        ' My.Resources.update is the property generated for the project resource of that name.
        ' Renaming the resource renames this property.
        FilePut(f1, My.Resources.update)


        ' Closes every file opened through FileOpen, including f1.
        FileClose()
        MsgBox("update.bin has been extracted to the folder with this application inside.", MsgBoxStyle.Information)
    End Sub

    ''' <summary>
    ''' Only shows text; this item performs no update or file operation itself.
    ''' </summary>
    Private Sub InfoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InfoToolStripMenuItem.Click
        MsgBox("You can update your E3 Flasher via SD or USB(wired connection with your computer)", MsgBoxStyle.Information)

    End Sub
End Class
