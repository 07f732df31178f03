' The forms share My.Settings.Lingua, so the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class FormTests

    ''' <summary>
    ''' In VB, My.Settings returns this same Default instance, so values set here are the ones the
    ''' forms read.
    ''' </summary>
    Private ReadOnly Settings As Global.ElbeVia.My.MySettings = Global.ElbeVia.My.MySettings.Default

    <Fact>
    Public Sub Start_MainWindowShowsToolStripAndSavedLanguage()
        ' Set before the form is built, because Load reads it both to select the combo item and to
        ' pick the resources.
        Settings.Lingua = "EN"
        Using frm As New FormMain()
            frm.Show()
            Assert.True(frm.Visible)
            Assert.Equal({"tsbInstruction", "tsbAbout", "tslLingua", "tscLingua"}, frm.ts.Items.Cast(Of ToolStripItem)().Select(Function(i) i.Name))
            ' Each item is a row from the DataSource, so GetItemText returns its DisplayMember
            ' column, the description.
            Assert.Equal({"IT", "EN"}, frm.tscLingua.ComboBox.Items.Cast(Of Object)().Select(Function(i) frm.tscLingua.ComboBox.GetItemText(i)))
            Assert.Equal("EN", frm.tscLingua.Text)
            Assert.Equal({"Instructions", "About", "Language"}, {frm.tsbInstruction.Text, frm.tsbAbout.Text, frm.tslLingua.Text})
        End Using
    End Sub

    <Fact>
    Public Sub About_LinksCarryTheirTargetsAndOkCloses()
        Using frm As New FormAbout()
            Dim links As LinkLabel() = {frm.lnkMail, frm.lnkWebSite, frm.lnkTimeToRace, frm.lnkFacebook}
            Dim targets As String() = Nothing
            ' The links are read while the form is shown, and then btn is pressed; the OK result
            ' checked below comes from that press.
            AddHandler frm.Shown, Sub()
                                      targets = links.Select(Function(l) l.Links(0).LinkData.ToString()).ToArray()
                                      frm.btn.PerformClick()
                                  End Sub
            frm.Start()
            Assert.Equal({"mailto:info@company.example", "https://www.company.example/", "https://timing.company.example/", "https://www.facebook.com/example.page"}, targets)
            ' The whole text is the link, so a click anywhere on it reaches lnk_LinkClicked.
            Assert.All(links, Sub(l) Assert.Equal(l.Text.Length, l.Links(0).Length))
            Assert.Equal(DialogResult.OK, frm.DialogResult)
        End Using
    End Sub

    <Fact>
    Public Sub Instructions_ShowTextsOfSavedLanguage()
        ' Each triple holds a language code, the expected window title and the expected start of
        ' the info text.
        For Each expected In {({"IT", "Istruzioni", "Usare i pulsanti"}), ({"EN", "Instructions", "Use the buttons"})}
            Settings.Lingua = expected(0)
            Using frm As New FormInstruction()
                ' Closing as soon as the form appears lets Start return, so its texts can be
                ' checked afterwards.
                AddHandler frm.Shown, Sub() frm.Close()
                frm.Start()
                Assert.Equal(expected(1), frm.Text)
                Assert.StartsWith(expected(2), frm.lblInfo.Text)
            End Using
        Next
    End Sub

    <Fact>
    Public Sub Language_ChoiceIsSavedAndReloadsTexts()
        ' Saving IT first means the Reload below shows EN only if the form itself saved the new
        ' choice.
        Settings.Lingua = "IT"
        Settings.Save()
        Using frm As New FormMain()
            frm.Show()
            Assert.Equal("Istruzioni", frm.tsbInstruction.Text)
            ' Index 1 is EN, given the IT, EN order checked above; the handler added in Load runs,
            ' so the texts switch to English.
            frm.tscLingua.SelectedIndex = 1
            Assert.Equal("Instructions", frm.tsbInstruction.Text)
        End Using
        ' Reload reads the saved file back, so only a saved choice survives it.
        Settings.Reload()
        Assert.Equal("EN", Settings.Lingua)
    End Sub

End Class
