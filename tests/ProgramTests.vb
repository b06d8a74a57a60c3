Imports Xunit

Public Class ProgramTests

    <Fact>
    Public Sub HelpWindowShowsNotesInOrderWithIconFromResources()
        Using form As New formShuoMing()
            form.Show()
            Dim lines = form.TextBox1.Text.Split({vbCrLf}, StringSplitOptions.None)
            ' The text is expected to hold 21 lines: the heading at index 0, items numbered 1 to 8
            ' at even indices 2 to 16, the closing line at index 20, and blank lines at every odd
            ' index.
            Assert.Equal(21, lines.Length)
            Assert.StartsWith("这里只是简要说明", lines(0))
            For i = 1 To 8
                Assert.StartsWith(i & ".", lines(2 * i))
            Next
            Assert.StartsWith("小明哥", lines(20))
            For i = 1 To 19 Step 2
                Assert.Equal("", lines(i))
            Next
            Dim resources As New System.ComponentModel.ComponentResourceManager(GetType(formShuoMing))
            Dim expected = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
            ' Icon instances have no value equality, so both icons are saved to bytes and those
            ' bytes are compared.
            Assert.Equal(IconBytes(expected), IconBytes(form.Icon))
        End Using
    End Sub

    Private Shared Function IconBytes(ByVal icon As System.Drawing.Icon) As Byte()
        Using stream As New System.IO.MemoryStream()
            icon.Save(stream)
            Return stream.ToArray()
        End Using
    End Function

    <Fact>
    Public Sub StartOpensHelpWindowAndSavesSettingsWhenItCloses()
        ' A fresh GUID cannot match any value left stored by an earlier run, so a match proves
        ' this run saved it.
        Dim port = Guid.NewGuid().ToString()
        Dim mainForm As System.Windows.Forms.Form = Nothing
        Dim closeMainForm As EventHandler = Nothing
        ' The handler removes itself so it runs only on the first idle; closing the first open
        ' form ends the message loop, which lets Run return.
        closeMainForm = Sub()
                            RemoveHandler System.Windows.Forms.Application.Idle, closeMainForm
                            mainForm = My.Application.OpenForms(0)
                            mainForm.Close()
                        End Sub
        My.Settings.MyComSetting = New System.Collections.Specialized.StringCollection()
        My.Settings.MyComSetting.Add(port)
        AddHandler System.Windows.Forms.Application.Idle, closeMainForm
        My.Application.Run({})
        Assert.IsType(Of formShuoMing)(mainForm)
        ' Reload replaces the in-memory values with the stored ones, so the check only passes if
        ' shutdown saved the setting.
        My.Settings.Reload()
        Assert.Equal({port}, My.Settings.MyComSetting.Cast(Of String)())
    End Sub

    <Fact>
    Public Sub ComSettingIsSavedAndReadBackAfterReload()
        Dim entries = {"COM3", Guid.NewGuid().ToString()}
        Dim ports As New System.Collections.Specialized.StringCollection()
        ports.AddRange(entries)
        My.Settings.MyComSetting = ports
        My.Settings.Save()
        ' The in-memory value is cleared so the entries that come back can only come from Reload.
        My.Settings.MyComSetting = Nothing
        My.Settings.Reload()
        Assert.Equal(entries, My.Settings.MyComSetting.Cast(Of String)())
    End Sub

    <Fact>
    Public Sub FrameTextLengthsMatchTheirConstants()
        Assert.Equal(MyFrameFormat.FrameHeaderLength, MyFrameFormat.FrameHeader.Length)
        Assert.Equal(MyFrameFormat.FrameEndLength, MyFrameFormat.FrameEnd.Length)
    End Sub
End Class
