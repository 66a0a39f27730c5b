''' <summary>
''' The main settings window: its Load reads em4.cfg (or em4deluxe.cfg) from the working directory,
''' writealloptions saves it, and the preset buttons fill the boxes.
''' </summary>
Public Class BaseTests
    ''' <summary>
    ''' Builds an XPath that matches any element whose name attribute equals the given setting name,
    ''' and passes it with the file name em4.cfg to ValueIn, so the save test can check single
    ''' entries in the written file.
    ''' </summary>
    Private Function Setting(ByVal name As String) As String
        Return ValueIn("em4.cfg", "//*[@name='" & name & "']")
    End Function

    <Fact>
    Public Sub StartFillsTheBoxesFromEm4Cfg()
        ' The expected values in this test come from the em4.cfg that NewGameFolder leaves in the
        ' working directory: 1280 by 1024, and alternating ticks across the seven check boxes.
        NewGameFolder()
        Using window As New base
            window.Show()
            Assert.True(window.bloombox.Checked)
            Assert.False(window.occlusionbox.Checked)
            Assert.True(window.gameshadowbox.Checked)
            Assert.False(window.objectshadowbox.Checked)
            Assert.True(window.fullscreenbox.Checked)
            Assert.False(window.hardwarecursorbox.Checked)
            Assert.True(window.novideobox.Checked)
            Assert.Equal("1280", window.ScreenResolutionWidthBox.Text)
            Assert.Equal("1024", window.ScreenResolutionHeightBox.Text)
            Assert.Equal("74", window.TextBox1.Text)
            Assert.Equal("2850", window.TextBox2.Text)
            Assert.Equal("1400", window.TextBox3.Text)
            Assert.Equal("47", window.TextBox4.Text)
        End Using
    End Sub

    <Fact>
    Public Sub StartReadsEm4DeluxeCfgWhenThereIsNoEm4Cfg()
        NewGameFolder()
        Dim text As String = System.IO.File.ReadAllText("em4.cfg")
        ' Makes the deluxe file a copy of em4.cfg with bloom's value changed from 1 to 2 and every
        ' "1280" turned into "800". Deleting em4.cfg afterwards forces the window to read this
        ' copy.
        System.IO.File.WriteAllText("em4deluxe.cfg", text.Replace("""e4_bloom"" value=""1""", """e4_bloom"" value=""2""").Replace("1280", "800"))
        System.IO.File.Delete("em4.cfg")
        Using window As New base
            window.Show()
            ' A value of 2 leaves the box unticked, so a tick is not set by any non-zero value.
            Assert.False(window.bloombox.Checked)
            Assert.Equal("800", window.ScreenResolutionWidthBox.Text)
        End Using
    End Sub

    <Fact>
    Public Sub StartLeavesAMissingOrEmptyTickUnchecked()
        NewGameFolder()
        Dim doc As New XmlDocument
        doc.Load("em4.cfg")
        ' Bloom's element is removed entirely and fullscreen's value is emptied. This covers both
        ' ways a tick can be absent.
        Dim bloom As XmlNode = doc.SelectSingleNode("//*[@name='e4_bloom']")
        bloom.ParentNode.RemoveChild(bloom)
        doc.SelectSingleNode("//*[@name='r_fullscreen']/@value").Value = ""
        doc.Save("em4.cfg")
        Using window As New base
            window.Show()
            Assert.False(window.bloombox.Checked)
            Assert.False(window.fullscreenbox.Checked)
            ' The other settings must still load, so one bad entry must not stop the rest of the
            ' file being read.
            Assert.True(window.gameshadowbox.Checked)
            Assert.Equal("1280", window.ScreenResolutionWidthBox.Text)
        End Using
    End Sub

    <Fact>
    Public Sub SaveWritesTicksAsOneOrZeroAndTextsAsTyped()
        NewGameFolder()
        Dim doc As New XmlDocument
        doc.Load("em4.cfg")
        ' r_obj_selfshadowing is removed before counting. The count at the end then shows that
        ' saving adds no element, including this one.
        Dim missing As XmlNode = doc.SelectSingleNode("//*[@name='r_obj_selfshadowing']")
        missing.ParentNode.RemoveChild(missing)
        doc.Save("em4.cfg")
        Dim settings As Integer = doc.DocumentElement.ChildNodes.Count
        Using window As New base
            window.Show()
            window.bloombox.Checked = False
            window.occlusionbox.Checked = True
            window.objectshadowbox.Checked = True
            window.TextBox1.Text = "80.5"
            window.ScreenResolutionWidthBox.Text = "1920"
            ' Saving is called while the window is still open. The assertions afterwards read only
            ' what reached the file.
            window.writealloptions()
        End Using
        Assert.Equal("0", Setting("e4_bloom"))
        Assert.Equal("1", Setting("e4_doocclusion"))
        ' gameshadowbox is already ticked from the loaded file, so e4_shadow stays 1. Both object
        ' shadow entries follow the object shadow tick that was just set.
        Assert.Equal("1", Setting("e4_shadow"))
        Assert.Equal("1", Setting("r_obj_shadows"))
        Assert.Equal("1", Setting("r_obj_shadowing"))
        ' "80.5" must come back exactly as typed, not rounded or reformatted.
        Assert.Equal("80.5", Setting("e4_maxcampitch"))
        Assert.Equal("1920", Setting("r_xres"))
        ' The height box was not touched, so it must keep the loaded 1024.
        Assert.Equal("1024", Setting("r_yres"))
        doc.Load("em4.cfg")
        Assert.Null(doc.SelectSingleNode("//*[@name='r_obj_selfshadowing']"))
        Assert.Equal(settings, doc.DocumentElement.ChildNodes.Count)
    End Sub

    <Fact>
    Public Sub PresetButtonsFillTheBoxesFromDefaults()
        NewGameFolder()
        ' A defaults instance supplies the expected preset values, so this test does not hard-code
        ' any numbers.
        Dim preset As New defaults
        Using window As New base
            window.Show()
            window.Button1.PerformClick()
            Assert.Equal(preset.maxcampitch, window.TextBox1.Text)
            Assert.Equal(preset.maxcamz, window.TextBox2.Text)
            Assert.Equal(preset.mincamz, window.TextBox3.Text)
            Assert.Equal(preset.mincampitch, window.TextBox4.Text)
            window.Button2.PerformClick()
            Assert.Equal(preset.h_maxcampitch, window.TextBox1.Text)
            Assert.Equal(preset.h_maxcamz, window.TextBox2.Text)
            Assert.Equal(preset.h_mincamz, window.TextBox3.Text)
            Assert.Equal(preset.h_mincampitch, window.TextBox4.Text)
            window.ScreenResolutionResetButton.PerformClick()
            Assert.Equal(preset.screenwidth, window.ScreenResolutionWidthBox.Text)
            Assert.Equal(preset.screenheight, window.ScreenResolutionHeightBox.Text)
            window.Button4.PerformClick()
            Assert.True(window.occlusionbox.Checked)
            Assert.True(window.objectshadowbox.Checked)
            ' These boxes must match the preset only where its string is exactly "True".
            Assert.True(window.novideobox.Checked = (preset.novideo = "True"))
            Assert.True(window.hardwarecursorbox.Checked = (preset.hardwarecursor = "True"))
            window.ScreenResolutionDetectButton.PerformClick()
            ' The detect button is expected to copy the primary screen's full bounds, so the
            ' result depends on the machine running the test.
            Assert.Equal(Screen.PrimaryScreen.Bounds.Width.ToString, window.ScreenResolutionWidthBox.Text)
            Assert.Equal(Screen.PrimaryScreen.Bounds.Height.ToString, window.ScreenResolutionHeightBox.Text)
        End Using
    End Sub
End Class
