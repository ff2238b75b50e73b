' Writes a text config file of "seta" lines built from the form's controls when the button is
' clicked. Main runs the form, and the click handler reads each text box verbatim and turns each
' checkbox into 1 or 0. It ends with a demo recording toggle bound to a key. The controls are the
' only state the handler reads.
Imports System.IO
Public Class Form1

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    ''' <summary>
    ''' Windows Forms needs a single-threaded apartment, and Application.Run blocks here until the
    ''' form closes.
    ''' </summary>
    <STAThread()>
    Shared Sub Main()
        Application.Run(New Form1)
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' A bare relative path resolves against the current working directory, and this
        ' constructor replaces any existing file of that name rather than appending to it.
        Dim writer As New StreamWriter("cfgbuilder.cfg")
        ' An empty name is written as the default one.
        If pname.Text = "" Then
            ' The default is written back into the text box, so it stays visible after the click.
            pname.Text = "Unknow soldier"

        End If
        writer.WriteLine("// Generated with Cod Personal Cfg Builder")
        writer.WriteLine("// www.cfgtools.example/codcfgbuilder")
        writer.WriteLine("")
        writer.WriteLine("// Player Name")
        writer.WriteLine("// ***********")
        ' Text box contents are concatenated unchecked, so whatever was typed, spaces included,
        ' lands in the line as-is.
        writer.WriteLine("seta name " & pname.Text)
        writer.WriteLine("")
        writer.WriteLine("//Mouse Settings")
        writer.WriteLine("// *************")
        writer.WriteLine("seta sensitivity " & sensitivity.Text)
        writer.WriteLine("seta m_yaw " & m_yaw.Text)
        writer.WriteLine("seta m_pitch " & m_pitch.Text)
        writer.WriteLine("seta sensitivity " & sensitivity.Text)
        writer.WriteLine("")
        writer.WriteLine("//Video Settings")
        writer.WriteLine("// *************")
        writer.WriteLine("seta cg_fov " & fov.Text)
        ' Each checkbox becomes a 0 or 1 value, so a checked brass box writes "seta cg_brass 1".
        If brass.Checked Then
            writer.WriteLine("seta cg_brass 1")
        Else
            writer.WriteLine("seta cg_brass 0")
        End If
        If cg_marks.Checked Then
            writer.WriteLine("seta cg_marks 1")
        Else
            writer.WriteLine("seta cg_marks 0")
        End If
        If cg_blood.Checked Then
            writer.WriteLine("seta cg_blood 1")
        Else
            writer.WriteLine("seta cg_blood 0")
        End If
        If cg_gibs.Checked Then
            writer.WriteLine("seta cg_gibs 1")
        Else
            writer.WriteLine("seta cg_gibs 0")
        End If
        writer.WriteLine("seta picmic " & picmic.Text)
        writer.WriteLine("seta picmic2 " & picmic2.Text)
        writer.WriteLine("seta r_gamma " & gamma.Text)
        If cg_shadows.Checked Then
            writer.WriteLine("seta cg_shadows 1")
        Else
            writer.WriteLine("seta cg_shadows 0")
        End If
        If cg_drawSun.Checked Then
            writer.WriteLine("seta cg_drawSun 1")
        Else
            writer.WriteLine("seta cg_drawsun 0")
        End If
        If m_filter.Checked Then
            writer.WriteLine("seta m_filter 1")
        Else
            writer.WriteLine("seta m_filter 0")
        End If
        If fastsky.Checked Then
            writer.WriteLine("seta cg_fastsky 1")
        Else
            writer.WriteLine("seta cg_fastsky 0")
        End If
        writer.WriteLine("")
        writer.WriteLine("")
        writer.WriteLine("")
        writer.WriteLine("// Demo Script")
        writer.WriteLine("// ***********")
        ' Doubled quotes put literal quotes into the file. Each script points demo_tog at the
        ' other, so the bound key alternates: the first press records and the next stops.
        writer.WriteLine("seta demo_start ""record; set demo_tog vstr demo_stop""")
        writer.WriteLine("seta demo_stop ""stoprecord; set demo_tog vstr demo_start""")
        writer.WriteLine("seta demo_tog vstr demo_start")
        writer.WriteLine("bind " & demo.Text & " vstr demo_tog")
        ' Closing flushes the buffered lines to disk, so the message only appears after the file
        ' is complete.
        writer.Close()
        MessageBox.Show("All Done", "Cod Personal Cfg Builder")
    End Sub

    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click

    End Sub
End Class
