''' <summary>
''' Drives the cfgbuilder main form in-process: the test fills its named controls, clicks the write
''' button through a helper, and checks the lines saved to cfgbuilder.cfg in a fresh temporary
''' working folder. The helper starts a timer before the click so that the modal message box which
''' follows is captured and closed.
''' </summary>
Public Class WriteConfigurationFileTests

    Private Shared Function Field(form As Form, name As String) As Control
        ' Searches nested containers too and returns the first match; a misspelled name throws
        ' when indexing the empty result.
        Return form.Controls.Find(name, True)(0)
    End Function

    ' Clicks "Write Configuration File", closes the "All Done" box once it shows, and returns
    ' the lines written to cfgbuilder.cfg in the working folder.
    Private Shared Function Write(form As Form, ByRef caption As String) As String()
        Dim shownCaption As String = Nothing
        ' PerformClick blocks while the message box is modal, but that box's message loop still
        ' raises this timer's ticks, which close the first other open form and record its caption.
        Dim closer As New Timer With {.Interval = 200}
        AddHandler closer.Tick,
            Sub()
                For Each open As Form In Application.OpenForms
                    If open IsNot form Then
                        shownCaption = open.Text
                        open.Close()
                        closer.Stop()
                        Exit For
                    End If
                Next
            End Sub
        closer.Start()
        CType(Field(form, "Button1"), Button).PerformClick()
        closer.Dispose()
        caption = shownCaption
        Return File.ReadAllLines("cfgbuilder.cfg")
    End Function

    <Fact>
    Public Sub WritesTheFormsSettingsToCfgbuilderCfg()
        Dim folder = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(folder)
        ' The form writes cfgbuilder.cfg relative to the current directory, so a unique folder
        ' keeps a run from reading a stale file.
        Environment.CurrentDirectory = folder
        Dim form As Form = New cfgbuilder.Form1()
        form.Show()
        ' Processes pending messages so the form is fully shown before its fields are set.
        Application.DoEvents()
        Field(form, "pname").Text = "Tester"
        Field(form, "fov").Text = "95"
        Field(form, "sensitivity").Text = "7"
        CType(Field(form, "brass"), CheckBox).Checked = True
        CType(Field(form, "cg_marks"), CheckBox).Checked = False
        Field(form, "gamma").Text = "2.5"
        Field(form, "demo").Text = "F9"

        Dim caption As String = Nothing
        Dim lines = Write(form, caption)

        Assert.Equal("Cod Personal Cfg Builder", caption)
        Assert.Contains("seta name Tester", lines)
        Assert.Contains("seta cg_fov 95", lines)
        Assert.Contains("seta sensitivity 7", lines)
        Assert.Contains("seta cg_brass 1", lines)
        Assert.Contains("seta cg_marks 0", lines)
        Assert.Contains("seta r_gamma 2.5", lines)
        Assert.Contains("seta demo_start ""record; set demo_tog vstr demo_stop""", lines)
        Assert.Contains("seta demo_stop ""stoprecord; set demo_tog vstr demo_start""", lines)
        ' The bind line is expected to be the last line of the file.
        Assert.Equal("bind F9 vstr demo_tog", lines(lines.Length - 1))

        ' A name cleared after the window opened is written as the default one.
        Field(form, "pname").Text = ""
        Assert.Contains("seta name Unknow soldier", Write(form, caption))
        form.Close()
    End Sub

End Class
