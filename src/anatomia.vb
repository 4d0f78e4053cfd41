''' <summary>
''' Shows muscular anatomy animations in an embedded Shockwave Flash control. Each view handler
''' assigns one of six .swf files from the materias folder under dir to the control's Movie
''' property, and puts a matching caption in Label1. The file name encodes the depth (sup is
''' Superficial, prof is Profunda) and the side (fr is Frontal, ct is Posterior, lt is Lateral). The
''' CloudStartMenuButton and KryptonButton handlers load the same file and caption pairs, and each
''' set ends with a handler that closes the form. No handler reads the view that is loaded now, so
''' any button can be pressed in any order.
''' </summary>
Public Class anatomia
    Dim iDSelect As String = ""
    Public NOMECOMBO As String = ""
    ''' <summary>
    ''' Despite its name, this runs on this form's own Load event through Handles MyBase.Load, so
    ''' Balao gets white on blue colours before the form is first shown.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Balao.BackColor = Color.MediumBlue
        Balao.ForeColor = Color.White
    End Sub
    Private Sub CloudStartMenuButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The path is built by plain concatenation, so dir must not already end in a separator for
        ' the result to read cleanly; e.g. C:\App gives C:\App\materias\mus_sup_fr.swf.
        AxShockwaveFlash1.Movie = dir & "\materias\mus_sup_fr.swf"
        Label1.Text = "FENLALOR - Anatomia Muscular, Vista Frontal Superficial"
    End Sub

    Private Sub CloudStartMenuButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        AxShockwaveFlash1.Movie = dir & "\materias\mus_sup_ct.swf"
        Label1.Text = "FENLALOR - Anatomia Muscular, Vista Posterior Superficial"
    End Sub

    Private Sub CloudStartMenuButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        AxShockwaveFlash1.Movie = dir & "\materias\mus_sup_lt.swf"
        Label1.Text = "FENLALOR - Anatomia Muscular, Vista Lateral Superficial"

    End Sub

    Private Sub CloudStartMenuButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        AxShockwaveFlash1.Movie = dir & "\materias\mus_prof_fr.swf"
        Label1.Text = "FENLALOR - Anatomia Muscular, Vista Frontal Profunda"

    End Sub

    Private Sub CloudStartMenuButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        AxShockwaveFlash1.Movie = dir & "\materias\mus_prof_ct.swf"
        Label1.Text = "FENLALOR - Anatomia Muscular, Vista Posterior Profunda"

    End Sub

    Private Sub CloudStartMenuButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        AxShockwaveFlash1.Movie = dir & "\materias\mus_prof_lt.swf"
        Label1.Text = "FENLALOR - Anatomia Muscular, Vista Lateral Profunda"

    End Sub

    Private Sub CloudStartMenuButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Closing the form ends the viewer; the Flash control goes with it, so nothing stays
        ' loaded for the next time.
        Me.Close()
    End Sub

    Private Sub KryptonButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton1.Click
        ' This has the same path and caption as CloudStartMenuButton2_Click; change both together
        ' to keep the two button sets in step.
        AxShockwaveFlash1.Movie = dir & "\materias\mus_sup_fr.swf"
        Label1.Text = "FENLALOR - Anatomia Muscular, Vista Frontal Superficial"
    End Sub

    Private Sub KryptonButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton2.Click
        AxShockwaveFlash1.Movie = dir & "\materias\mus_sup_ct.swf"
        Label1.Text = "FENLALOR - Anatomia Muscular, Vista Posterior Superficial"
    End Sub

    Private Sub KryptonButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton3.Click
        AxShockwaveFlash1.Movie = dir & "\materias\mus_sup_lt.swf"
        Label1.Text = "FENLALOR - Anatomia Muscular, Vista Lateral Superficial"
    End Sub

    Private Sub KryptonButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton4.Click
        AxShockwaveFlash1.Movie = dir & "\materias\mus_prof_fr.swf"
        Label1.Text = "FENLALOR - Anatomia Muscular, Vista Frontal Profunda"
    End Sub

    Private Sub KryptonButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton5.Click
        AxShockwaveFlash1.Movie = dir & "\materias\mus_prof_ct.swf"
        Label1.Text = "FENLALOR - Anatomia Muscular, Vista Posterior Profunda"
    End Sub

    Private Sub KryptonButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton6.Click
        AxShockwaveFlash1.Movie = dir & "\materias\mus_prof_lt.swf"
        Label1.Text = "FENLALOR - Anatomia Muscular, Vista Lateral Profunda"
    End Sub

    Private Sub KryptonButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton7.Click
        ' This matches CloudStartMenuButton7_Click, which also just closes the form.
        Me.Close()
    End Sub
End Class
