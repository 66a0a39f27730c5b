''' <summary>
''' The editor with its Load handler kept from running: Load opens the file dialog, so each test
''' takes the steps that loadfile takes after it.
''' </summary>
Class EditorWithoutDialog
    Inherits freeplayparams

    ''' <summary>
    ''' Leaving out the MyBase.OnLoad call means no Load handler runs at all, so the form appears
    ''' with empty boxes until Opened fills them.
    ''' </summary>
    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
    End Sub
End Class

''' <summary>
''' The freeplay parameter editor: it loads, saves and resets a fp_params_*.xml file.
''' </summary>
Public Class FreeplayParamsTests
    ''' <summary>
    ''' These are the thirteen group boxes that hold the deluxe events. Each assert passes the
    ''' group's name as its message, so a failure says which box was wrong.
    ''' </summary>
    Private ReadOnly deluxeGroups As String() = {"GroupBox44", "GroupBox43", "GroupBox42", "GroupBox41", "GroupBox40", "GroupBox39", "GroupBox38", "GroupBox37", "GroupBox36", "GroupBox35", "GroupBox34", "GroupBox5", "GroupBox1"}

    ''' <summary>
    ''' This replays loadfile's steps in the same order: set the path, read the base values, decide
    ''' the edition, then load the deluxe events and their values. isdeluxe is assigned before
    ''' either deluxe call runs.
    ''' </summary>
    Private Function Opened(ByVal editor As freeplayparams, ByVal file As String) As freeplayparams
        ' The relative name resolves against the working directory that NewGameFolder has just
        ' set, so the editor holds an absolute path into the fresh copy.
        editor.em4freeplay = Path.GetFullPath(file)
        editor.getcurrents()
        editor.isdeluxe = editor.isdeluxeversion()
        editor.loadevents_d()
        editor.getcurrents_d()
        Return editor
    End Function

    ''' <summary>
    ''' The form is shown first because a WinForms control reports Visible as False while its form
    ''' is hidden, so only a shown editor can pass the deluxe Visible checks.
    ''' </summary>
    Private Function Shown(ByVal file As String) As freeplayparams
        Dim editor As New EditorWithoutDialog
        editor.Show()
        Return Opened(editor, file)
    End Function

    Private Function Control(ByVal editor As freeplayparams, ByVal name As String) As Control
        ' Searching all children reaches controls nested inside group boxes. The first match is
        ' taken, and a name that matches nothing throws IndexOutOfRangeException.
        Return editor.Controls.Find(name, True)(0)
    End Function

    Private Sub AssertAllTicked(ByVal editor As freeplayparams, ByVal ticked As Boolean)
        ' CheckBox1 through CheckBox44 are the event tick boxes, standard and deluxe together.
        For i As Integer = 1 To 44
            Assert.Equal(ticked, CType(Control(editor, "CheckBox" & i), CheckBox).Checked)
        Next
    End Sub

    <Fact>
    Public Sub LoadingAStandardFileFillsTheBoxesAndHidesTheDeluxeGroups()
        NewGameFolder()
        Using editor As freeplayparams = Shown("fp_params_standard.xml")
            Assert.False(editor.isdeluxe)
            Assert.Equal("200000", editor.TextBox1.Text)
            Assert.Equal("40000", editor.TextBox2.Text)
            Assert.Equal("08:15", editor.TextBox95.Text)
            Dim doc As New XmlDocument
            doc.Load("fp_params_standard.xml")
            Dim events As XmlNodeList = doc.SelectNodes("//freeplayparameters/events/*")
            ' This assumes the i-th element under events pairs with CheckBox i for the first 31
            ' events. An Enabled value of "1" means ticked, and any other value means clear.
            For i As Integer = 1 To 31
                Dim enabled As String = events(i - 1).SelectSingleNode("Enabled/@value").Value
                Assert.Equal(enabled = "1", CType(Control(editor, "CheckBox" & i), CheckBox).Checked)
            Next
            Assert.Equal("2.0", editor.TextBox3.Text)
            Assert.Equal("8.0", editor.TextBox4.Text)
            Assert.Equal("180.0", editor.TextBox35.Text)
            Assert.Equal("30.0", editor.TextBox80.Text)
            Assert.Equal("0.5", editor.TextBox103.Text)
            Assert.Equal("20.0", editor.TextBox113.Text)
            For Each group As String In deluxeGroups
                Assert.False(Control(editor, group).Visible, group)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub LoadingADeluxeFileShowsAndFillsTheDeluxeGroups()
        NewGameFolder()
        Using editor As freeplayparams = Shown("fp_params_deluxe.xml")
            Assert.True(editor.isdeluxe)
            For Each group As String In deluxeGroups
                Assert.True(Control(editor, group).Visible, group)
            Next
            ' In the deluxe copy, the event behind CheckBox37 is enabled and the one behind
            ' CheckBox36 is not.
            Assert.True(editor.CheckBox37.Checked)
            Assert.False(editor.CheckBox36.Checked)
            Assert.Equal("8.0", editor.TextBox124.Text)
            Assert.Equal("16.0", editor.TextBox123.Text)
            Assert.Equal("20.0", editor.TextBox127.Text)
            Assert.Equal("30.0", editor.TextBox126.Text)
            Assert.Equal("5.0", editor.TextBox160.Text)
            Assert.Equal("1", editor.TextBox157.Text)
        End Using
    End Sub

    <Fact>
    Public Sub SaveWritesWhatTheBoxesHold()
        Dim file As String = Path.Combine(NewGameFolder(), "fp_params_deluxe.xml")
        Using editor As freeplayparams = Shown(file)
            editor.TextBox1.Text = "100000"
            editor.TextBox2.Text = "500"
            editor.CheckBox1.Checked = True
            editor.CheckBox2.Checked = False
            editor.TextBox3.Text = "7.5"
            editor.TextBox103.Text = "0.25"
            editor.TextBox124.Text = "3.0"
            editor.TextBox126.Text = "44"
            editor.CheckBox44.Checked = False
            ' The Save handler writes the file while the form is still alive. The values are read
            ' back from disk only after the Using block disposes the editor.
            editor.FreeplayParamsSave.PerformClick()
        End Using
        Assert.Equal("100000", ValueIn(file, "//StartBudget"))
        Assert.Equal("150000", ValueIn(file, "//MaxBudget"))
        Assert.Equal("500", ValueIn(file, "//Earnings"))
        Assert.Equal("1", ValueIn(file, "//EFPEventFall/Enabled"))
        Assert.Equal("0", ValueIn(file, "//EFPEventShock/Enabled"))
        Assert.Equal("7.5", ValueIn(file, "//EFPEventFall/AverageFrequency"))
        Assert.Equal("0.25", ValueIn(file, "//EFPRunningAmok/ShotResistance"))
        Assert.Equal("3.0", ValueIn(file, "//EFPAmokDrive/AverageFrequency"))
        ' Boxes left unedited are written back as loaded, so Worth keeps the 16.0 that TextBox123
        ' showed and hail frequency keeps 20.0.
        Assert.Equal("16.0", ValueIn(file, "//EFPAmokDrive/Worth"))
        Assert.Equal("44", ValueIn(file, "//EFPHail/Worth"))
        Assert.Equal("20.0", ValueIn(file, "//EFPHail/AverageFrequency"))
        Assert.Equal("0", ValueIn(file, "//EFPElectricShock/Enabled"))
    End Sub

    <Fact>
    Public Sub SaveLeavesTheDeluxeEventsOfAStandardFileAlone()
        Dim file As String = Path.Combine(NewGameFolder(), "fp_params_deluxe.xml")
        Dim doc As New XmlDocument
        doc.Load(file)
        ' With the zombie frequency at "0", the editor treats the copy as a standard file even
        ' though it holds the deluxe events.
        doc.SelectSingleNode("//EFPZombie/AverageFrequency/@value").Value = "0"
        doc.Save(file)
        Using editor As freeplayparams = Shown(file)
            Assert.False(editor.isdeluxe)
            editor.FreeplayParamsSave.PerformClick()
        End Using
        ' Bird flu is a deluxe event, so a save in standard mode must leave its 5.0 frequency and
        ' its enabled flag as they were.
        Assert.Equal("5.0", ValueIn(file, "//EFPBirdFlu/AverageFrequency"))
        Assert.Equal("1", ValueIn(file, "//EFPBirdFlu/Enabled"))
    End Sub

    <Fact>
    Public Sub SaveThrowsOnABudgetThatIsNotANumberAndWritesNothingAfterIt()
        Dim file As String = Path.Combine(NewGameFolder(), "fp_params_standard.xml")
        ' This editor is never shown, so its Load handler never fires and no dialog opens.
        Using editor As freeplayparams = Opened(New freeplayparams, file)
            editor.TextBox1.Text = "lots"
            editor.TextBox2.Text = "1"
            ' Converting "lots" to a number throws InvalidCastException inside savechanges.
            ' StartBudget is already written by then, but MaxBudget and Earnings keep their file
            ' values, so Earnings stays 40000 rather than the "1" typed into TextBox2.
            Assert.Throws(Of InvalidCastException)(Sub() editor.savechanges())
        End Using
        Assert.Equal("lots", ValueIn(file, "//StartBudget"))
        Assert.Equal("300000", ValueIn(file, "//MaxBudget"))
        Assert.Equal("40000", ValueIn(file, "//Earnings"))
    End Sub

    <Fact>
    Public Sub ResetFillsTheBoxesFromTheSettingsAndTicksAll()
        NewGameFolder()
        ' A fresh settings object holds the defaults that Reset is expected to copy into the
        ' boxes.
        Dim settings As New freeplayparamssettings
        Using editor As freeplayparams = Shown("fp_params_deluxe.xml")
            editor.FreeplayParamsReset.PerformClick()
            Assert.Equal(settings.startingbudget, editor.TextBox1.Text)
            Assert.Equal(settings.starttime, editor.TextBox95.Text)
            Assert.Equal(settings.fallenfrequency, editor.TextBox3.Text)
            Assert.Equal(settings.gunresistance, editor.TextBox103.Text)
            Assert.Equal(settings.amokdrivefrequency, editor.TextBox124.Text)
            Assert.Equal(settings.amokdriveworth, editor.TextBox123.Text)
            Assert.Equal(settings.hailfrequency, editor.TextBox127.Text)
            Assert.Equal(settings.hailworth, editor.TextBox126.Text)
            Assert.Equal(settings.sylvesterignoredate, editor.TextBox157.Text)
            AssertAllTicked(editor, True)
        End Using
    End Sub

    <Fact>
    Public Sub EnableAllAndDisableAllSetEveryTick()
        NewGameFolder()
        Using editor As freeplayparams = Shown("fp_params_deluxe.xml")
            ' Clearing every tick first means the all-ticked result can only come from Button1,
            ' not from the values that were loaded.
            editor.Button2.PerformClick()
            AssertAllTicked(editor, False)
            editor.Button1.PerformClick()
            AssertAllTicked(editor, True)
        End Using
    End Sub

    ''' <summary>
    ''' A copy of the standard file without the node that an XPath names.
    ''' </summary>
    Private Function Without(ByVal xpath As String) As String
        ' This loads from the working directory, so NewGameFolder must run first. An XPath that
        ' matches nothing leaves node as Nothing, and the next line then throws.
        Dim doc As New XmlDocument
        doc.Load("fp_params_standard.xml")
        Dim node As XmlNode = doc.SelectSingleNode(xpath)
        node.ParentNode.RemoveChild(node)
        ' The random name resolves in the working directory, so each stripped copy sits beside the
        ' game files in the temporary folder.
        Dim file As String = Path.GetFullPath(Path.GetRandomFileName())
        doc.Save(file)
        Return file
    End Function

    <Fact>
    Public Sub AFileWithoutAKeyFieldReadsAsAProblem()
        NewGameFolder()
        Using editor As New freeplayparams
            editor.em4freeplay = Path.GetFullPath("fp_params_standard.xml")
            ' basefreeplayparameter reads a top-level value, and freeplayparameter reads a value
            ' under an event element.
            Assert.Equal("200000", editor.basefreeplayparameter("StartBudget"))
            Assert.Equal("2.0", editor.freeplayparameter("EFPEventFall", "AverageFrequency"))
            editor.em4freeplay = Without("//StartBudget")
            ' A missing element comes back as a value whose text is "False" instead of an
            ' exception.
            Assert.Equal("False", editor.basefreeplayparameter("StartBudget").ToString)
            ' XPath matching is case-sensitive, and this element's name is lowercase in the file.
            editor.em4freeplay = Without("//starttime")
            Assert.Equal("False", editor.basefreeplayparameter("starttime").ToString)
            editor.em4freeplay = Without("//EFPEventFall/AverageFrequency")
            Assert.Equal("False", editor.freeplayparameter("EFPEventFall", "AverageFrequency").ToString)
        End Using
    End Sub

    <Fact>
    Public Sub ThePromptsSaveAndExitSavesTheDeluxeEditsToo()
        Dim file As String = Path.Combine(NewGameFolder(), "fp_params_deluxe.xml")
        ' The prompt's save-and-exit button acts on the project's default freeplayparams instance,
        ' so the edit must be made there. That instance is not disposed by this test.
        Dim editor As freeplayparams = Opened(Global.WindowsApplication1.My.MyProject.Forms.freeplayparams, file)
        editor.TextBox124.Text = "9.5"
        Using prompt As New areyousureparams
            prompt.Show()
            prompt.AreYouSureSaveExit.PerformClick()
        End Using
        Assert.Equal("9.5", ValueIn(file, "//EFPAmokDrive/AverageFrequency"))
    End Sub
End Class
