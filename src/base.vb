' A settings editor for a game configuration file, which is an XML document where each setting is
' an element with name and value attributes. On load, the form finds the file and fills its
' controls from it through readfromcfg. The reset buttons refill the controls from a defaults
' object instead. Saving calls writealloptions, which pushes each control back through writetocfg.
' rungame then starts the game executable found beside the config file. The path stored in em4cfg
' is the shared state, and it must be set in base_Load before any read or write.
Imports System.Xml

Public Class base
    'Stuff the user cant edit on screen is just hardcoded

    'External config file
    Dim em4cfg As String
    ''' <summary>
    ''' Set by rungame to the folder that holds the config file; it stays empty until rungame runs.
    ''' </summary>
    Public ownerlocation As String
    ''' <summary>
    ''' Each call loads the whole file, changes at most one attribute, and saves the file again. A
    ''' field that is not found leaves the content unchanged, but the file is still rewritten.
    ''' </summary>
    Private Sub writetocfg(ByVal field As String, ByVal value As String)
        Dim xmldoc As XmlDocument
        Dim xmlnode As XmlNode

        xmldoc = New XmlDocument()

        'Load the Xml file
        xmldoc.Load(Me.em4cfg)

        'Get the FirstNode
        xmlnode = xmldoc.SelectSingleNode("//*[@name='" + field + "']/@value")
        'Try to write the node

        If (xmlnode IsNot Nothing) Then
            xmlnode.Value = value
        End If
        ' Save runs whether or not the node was found.
        xmldoc.Save(Me.em4cfg)
    End Sub
    ''' <summary>
    ''' Uses the same XPath lookup as writetocfg, so a field name read here matches the same element
    ''' when it is written back.
    ''' </summary>
    Function readfromcfg(ByVal field As String)
        Dim xmldoc As XmlDocument
        Dim xmlnode As XmlNode

        xmldoc = New XmlDocument()

        'Load the Xml file
        xmldoc.Load(Me.em4cfg)

        'Get the FirstNode
        xmlnode = xmldoc.SelectSingleNode("//*[@name='" + field + "']/@value")
        ' A missing setting gives an empty string rather than an error, so the text boxes show
        ' blank and the checkboxes end up unchecked.
        If xmlnode Is Nothing Then
            Return ""
        End If
        Return xmlnode.Value
    End Function

    ''' <summary>
    ''' Closing the window never closes it directly; the close is cancelled and areyousure is shown
    ''' instead.
    ''' </summary>
    Private Sub base_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        e.Cancel = True ' Continue running
        areyousure.Show() 'Pops up the exit box
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        freeplayparams.Show()
    End Sub

    ''' <summary>
    ''' Only the exact, case-sensitive string "True" gives True; "true", "1" or an empty value all
    ''' give False.
    ''' </summary>
    Public Function toboolean(ByVal input)
        If input = "True" Then
            Return True
        Else
            Return False
        End If
    End Function

    Private Sub ScreenResolutionDetectButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ScreenResolutionDetectButton.Click
        ScreenResolutionHeightBox.Text = Screen.PrimaryScreen.Bounds.Height.ToString
        ScreenResolutionWidthBox.Text = Screen.PrimaryScreen.Bounds.Width.ToString
    End Sub

    ''' <summary>
    ''' The two file names are checked in the current working directory, with em4.cfg winning when
    ''' both exist.
    ''' </summary>
    Private Sub base_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If System.IO.File.Exists("em4.cfg") Then
            Me.em4cfg = "em4.cfg"
        ElseIf System.IO.File.Exists("em4deluxe.cfg") Then
            Me.em4cfg = "em4deluxe.cfg"
        Else
            ' Fuck it, just ask them for the filename
            Dim configopen As New OpenFileDialog
            configopen.Filter = "EM4 Config File (*.cfg)|*.cfg"
            configopen.Title = "Select your 911 First Responders Config File..."
            configopen.DefaultExt = "cfg"
            configopen.InitialDirectory = Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles)

            ' Cancelling the file dialog ends the whole process, so loaddefaults never runs
            ' without a config path.
            If configopen.ShowDialog = Windows.Forms.DialogResult.OK Then

                Me.em4cfg = configopen.FileName

            Else
                End
            End If
        End If
        ' This must come after em4cfg is set, because every readfromcfg call loads that path.
        loaddefaults()
    End Sub


    Private Sub ScreenResolutionResetButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ScreenResolutionResetButton.Click
        Dim defaultload As New defaults
        ScreenResolutionWidthBox.Text = defaultload.screenwidth
        ScreenResolutionHeightBox.Text = defaultload.screenheight
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim defaultload As New defaults
        ' TextBox1 and TextBox4 hold pitch and TextBox2 and TextBox3 hold zoom height. The same
        ' pairing is used by loaddefaults and writealloptions.
        TextBox1.Text = defaultload.maxcampitch
        TextBox4.Text = defaultload.mincampitch
        TextBox2.Text = defaultload.maxcamz
        TextBox3.Text = defaultload.mincamz
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim defaultload As New defaults
        ' Same boxes as Button1, filled from the h_ set of defaults.
        TextBox1.Text = defaultload.h_maxcampitch
        TextBox4.Text = defaultload.h_mincampitch
        TextBox2.Text = defaultload.h_maxcamz
        TextBox3.Text = defaultload.h_mincamz
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim defaultload As New defaults
        ' The defaults values go through toboolean, so each must be the exact text "True" to tick
        ' its box.
        Dim bloom = toboolean(defaultload.bloom) : Dim occlusion = toboolean(defaultload.occlusion) : Dim gameshadows = toboolean(defaultload.gameshadows)
        Dim objectshadows = toboolean(defaultload.objectshadows) : Dim fullscreen = toboolean(defaultload.fullscreen) : Dim hardwarecursor = toboolean(defaultload.hardwarecursor) : Dim novideo = toboolean(defaultload.novideo)

        bloombox.Checked = bloom : occlusionbox.Checked = occlusion : gameshadowbox.Checked = gameshadows : objectshadowbox.Checked = objectshadows : fullscreenbox.Checked = fullscreen
        hardwarecursorbox.Checked = hardwarecursor : novideobox.Checked = novideo
    End Sub

    ''' <summary>
    ''' Each flag is stored as 0 or 1 and turned into "False"/"True" text before toboolean. For
    ''' example, "1" becomes "True", which gives True, and "0" becomes "False", which gives False.
    ''' Any other stored text stays unmatched and gives False.
    ''' </summary>
    Private Sub loaddefaults()
        ' The "0" replacement runs first so that the "True" it produces cannot be touched by the
        ' later "1" replacement; neither word contains a digit.
        Dim bloom = toboolean(Replace(Replace(readfromcfg("e4_bloom"), "0", "False"), "1", "True")) 'Replace 0 with false, 1 with True
        Dim occlusion = toboolean(Replace(Replace(readfromcfg("e4_doocclusion"), "0", "False"), "1", "True")) 'Replace 0 with false, 1 with True
        Dim gameshadows = toboolean(Replace(Replace(readfromcfg("e4_shadow"), "0", "False"), "1", "True"))
        Dim objectshadows = toboolean(Replace(Replace(readfromcfg("r_obj_shadows"), "0", "False"), "1", "True"))
        Dim fullscreen = toboolean(Replace(Replace(readfromcfg("r_fullscreen"), "0", "False"), "1", "True"))
        Dim hardwarecursor = toboolean(Replace(Replace(readfromcfg("ui_hardwarecursor"), "0", "False"), "1", "True"))
        Dim novideo = toboolean(Replace(Replace(readfromcfg("ui_novideostream"), "0", "False"), "1", "True"))
        Dim e4_maxcamz = readfromcfg("e4_maxcamz")
        Dim e4_mincamz = readfromcfg("e4_mincamz")
        Dim e4_maxcampitch = readfromcfg("e4_maxcampitch")
        Dim e4_mincampitch = readfromcfg("e4_mincampitch")
        Dim r_yres = readfromcfg("r_yres")
        Dim r_xres = readfromcfg("r_xres")


        bloombox.Checked = bloom : occlusionbox.Checked = occlusion : gameshadowbox.Checked = gameshadows : objectshadowbox.Checked = objectshadows : fullscreenbox.Checked = fullscreen
        hardwarecursorbox.Checked = hardwarecursor : novideobox.Checked = novideo : ScreenResolutionHeightBox.Text = r_yres : ScreenResolutionWidthBox.Text = r_xres
        TextBox2.Text = e4_maxcamz : TextBox3.Text = e4_mincamz : TextBox1.Text = e4_maxcampitch : TextBox4.Text = e4_mincampitch
    End Sub

    ''' <summary>
    ''' Converts each checkbox's Boolean text back to 0 or 1, the reverse of loaddefaults, and
    ''' writes the text boxes unchanged. Each call rewrites the file, so saving means one load and
    ''' save per setting.
    ''' </summary>
    Public Sub writealloptions()
        writetocfg("e4_bloom", Replace(Me.bloombox.Checked.ToString(), "False", "0").Replace("True", "1"))
        writetocfg("e4_doocclusion", Replace(Me.occlusionbox.Checked.ToString, "False", "0").Replace("True", "1"))
        writetocfg("e4_shadow", Replace(Me.gameshadowbox.Checked.ToString, "False", "0").Replace("True", "1"))
        ' The single object-shadow checkbox drives three settings. Loading reads only
        ' r_obj_shadows, so after one save the three hold the same value.
        writetocfg("r_obj_selfshadowing", Replace(Me.objectshadowbox.Checked.ToString, "False", "0").Replace("True", "1"))
        writetocfg("r_obj_shadowing", Replace(Me.objectshadowbox.Checked.ToString, "False", "0").Replace("True", "1"))
        writetocfg("r_obj_shadows", Replace(Me.objectshadowbox.Checked.ToString, "False", "0").Replace("True", "1"))
        writetocfg("r_fullscreen", Replace(Me.fullscreenbox.Checked.ToString, "False", "0").Replace("True", "1"))
        writetocfg("ui_hardwarecursor", Replace(Me.hardwarecursorbox.Checked.ToString, "False", "0").Replace("True", "1"))
        writetocfg("ui_novideostream", Replace(Me.novideobox.Checked.ToString, "False", "0").Replace("True", "1"))


        ' The text is written as typed, with no number check.
        writetocfg("e4_maxcamz", Me.TextBox2.Text)
        writetocfg("e4_mincamz", Me.TextBox3.Text)
        writetocfg("e4_maxcampitch", Me.TextBox1.Text)
        writetocfg("e4_mincampitch", Me.TextBox4.Text)
        writetocfg("r_yres", Me.ScreenResolutionHeightBox.Text)
        writetocfg("r_xres", Me.ScreenResolutionWidthBox.Text)
    End Sub

    ''' <summary>
    ''' Looks for the game beside the config file, trying six file names in turn and starting only
    ''' the first one that exists. The process then ends whether or not a game was started.
    ''' </summary>
    Public Sub rungame()
        ' GetFullPath resolves the relative names chosen in base_Load against the current
        ' directory before the folder is taken.
        ownerlocation = System.IO.Path.GetDirectoryName(System.IO.Path.GetFullPath(em4cfg))
        If System.IO.File.Exists(ownerlocation + "\Em4.exe") Then
            System.Diagnostics.Process.Start(ownerlocation + "\Em4.exe")
        ElseIf System.IO.File.Exists(ownerlocation + "\Em4Deluxe.exe") Then
            System.Diagnostics.Process.Start(ownerlocation + "\Em4Deluxe.exe")
        ElseIf System.IO.File.Exists(ownerlocation + "\EM4DELUXE.exe") Then
            System.Diagnostics.Process.Start(ownerlocation + "\EM4DELUXE.exe")
        ElseIf System.IO.File.Exists(ownerlocation + "\EM4.exe") Then
            System.Diagnostics.Process.Start(ownerlocation + "\EM4.exe")
        ElseIf System.IO.File.Exists(ownerlocation + "\em4.exe") Then
            System.Diagnostics.Process.Start(ownerlocation + "\em4.exe")
        ElseIf System.IO.File.Exists(ownerlocation + "\em4deluxe.exe") Then
            System.Diagnostics.Process.Start(ownerlocation + "\em4deluxe.exe")
        End If
        End
    End Sub

    ''' <summary>
    ''' writealloptions must finish before End stops the process, or unsaved changes are lost.
    ''' </summary>
    Private Sub OptionsSaveExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OptionsSaveExit.Click
        writealloptions()
        End
    End Sub

    ''' <summary>
    ''' rungame itself ends the process after trying to start the game.
    ''' </summary>
    Private Sub OptionsSavePlay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OptionsSavePlay.Click
        writealloptions()
        rungame()
        End
    End Sub
End Class
