''' <summary>
''' Serves as the program's main window: each click handler shows one other form through its default
''' instance, and one handler closes a fixed set of those forms. Forms open with Show, which is
''' non-modal, so several can stay open beside this one. The handlers share no state beyond those
''' default instances.
''' </summary>
Public Class Launcher
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Windows Forms needs a single-threaded apartment on the UI thread. Without this attribute,
    ''' the clipboard, drag-and-drop and common dialogs can fail.
    ''' </summary>
    <STAThread()> _
    Public Shared Sub Main()
        ' Runs the message loop on this form's default instance, so the program ends when this
        ' window is closed.
        Application.Run(Launcher)
    End Sub

    Public Sub New()
        MyBase.New()

        '
        ' Required for Windows Form Designer support
        '
        Me.InitializeComponent()
    End Sub

    Private Sub calclaunch_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles calclaunch.Click
        ' Show works on the default instance, so a second click brings back the same menu form
        ' rather than opening another copy.
        calcmenu.Show()
    End Sub

    Private Sub credit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles credit.Click
        credits.Show()
    End Sub

    Private Sub dr_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dr.Click
        mapdr.Show()
    End Sub

    Private Sub geocalc_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles geocalc.Click
        GeomancyCalculator.Show()
    End Sub

    Private Sub closeall_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles closeall.Click
        ' Forms are closed one by one in the listed order. A closed form gets a fresh default
        ' instance the next time it is shown.
        GeomancyCalculator.Close()
        smith.Close()
        calcmenu.Close()
        XpToNextLevelForm.Close()
        WorkValuesForm.Close()
        posse.Close()
        drakes.Close()
        redfood.Close()
        greenfood.Close()
        bluefood.Close()
        whitefood.Close()
        blackfood.Close()
        goldfood.Close()
        rainbowfood.Close()
        credits.Close()
        totems.Close()
        ts.Close()
        refmenu.Close()
        physical.Close()
        magical.Close()
        creative.Close()
        words.Close()
        town.Close()
        mobinfo.Close()
        dungsort.Close()
        mapdr.Close()
        maplab.Close()
        maplowlab.Close()
        maprotd.Close()
        mapsr.Close()
        maplabbasement.Close()
        damage.Close()
    End Sub

    Private Sub lab_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lab.Click
        maplab.Show()
    End Sub

    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click
        Boss.Show()
    End Sub

    Private Sub lowlab_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lowlab.Click
        maplowlab.Show()
    End Sub

    Private Sub reflaunch_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles reflaunch.Click
        refmenu.Show()
    End Sub

    Private Sub rotd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rotd.Click
        maprotd.Show()
    End Sub

    Private Sub smithcalc_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles smithcalc.Click
        smith.Show()
    End Sub

    Private Sub sr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sr.Click
        mapsr.Show()
    End Sub

    Private Sub labbasement_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles labbasement.Click
        maplabbasement.Show()
    End Sub
End Class
