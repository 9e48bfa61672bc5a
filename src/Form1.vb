Imports System.Windows.Forms


''' <summary>
''' Main window. Each menu item loads one .swf from the Flash folder into AxShockwaveFlash1,
''' replacing whatever was playing.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' Builds the folder by passing Application.StartupPath to getCaminhoFlash, then reloads the
    ''' player with Mathematics-Addition.swf. The six other loading handlers below repeat these same
    ''' steps and differ only in the file name, so any change to how the path is built must be made
    ''' in all seven.
    ''' </summary>
    Private Sub AdiçãoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AdiçãoToolStripMenuItem.Click
        Dim caminho As String
        Dim caminhoAtual As String

        ' StartupPath is the folder of the running executable rather than the working directory,
        ' so the lookup gives the same result wherever the program was launched from.
        caminho = Application.StartupPath

        ' StartupPath has no trailing backslash, so each file name below starts with one.
        ' "C:\App\bin\Debug" becomes "C:\App\Flash\Debug\Mathematics-Addition.swf".
        caminhoAtual = getCaminhoFlash(caminho)

        ' Every handler stops the control, then sets Movie, then calls Play, in this order.
        AxShockwaveFlash1.Stop()
        AxShockwaveFlash1.Movie = caminhoAtual + "\Mathematics-Addition.swf"
        AxShockwaveFlash1.Play()
    End Sub

    ''' <summary>
    ''' Same three-step reload as the Addition handler, here loading Mathematics-Subtraction.swf
    ''' from the folder that getCaminhoFlash returns.
    ''' </summary>
    Private Sub SubtraçãoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SubtraçãoToolStripMenuItem.Click
        Dim caminho As String
        Dim caminhoAtual As String

        caminho = Application.StartupPath

        caminhoAtual = getCaminhoFlash(caminho)
        AxShockwaveFlash1.Stop()
        AxShockwaveFlash1.Movie = caminhoAtual + "\Mathematics-Subtraction.swf"
        AxShockwaveFlash1.Play()
    End Sub

    ''' <summary>
    ''' Same reload sequence, loading Mathematics-Multiplication.swf.
    ''' </summary>
    Private Sub MultiplicaçãoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MultiplicaçãoToolStripMenuItem.Click
        Dim caminho As String
        Dim caminhoAtual As String

        caminho = Application.StartupPath

        caminhoAtual = getCaminhoFlash(caminho)

        AxShockwaveFlash1.Stop()
        AxShockwaveFlash1.Movie = caminhoAtual + "\Mathematics-Multiplication.swf"
        AxShockwaveFlash1.Play()
    End Sub

    ''' <summary>
    ''' Same reload sequence, loading Mathematics-Division.swf.
    ''' </summary>
    Private Sub DivisãoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DivisãoToolStripMenuItem.Click
        Dim caminho As String
        Dim caminhoAtual As String

        caminho = Application.StartupPath

        caminhoAtual = getCaminhoFlash(caminho)
        AxShockwaveFlash1.Stop()
        AxShockwaveFlash1.Movie = caminhoAtual + "\Mathematics-Division.swf"
        AxShockwaveFlash1.Play()
    End Sub

    ''' <summary>
    ''' The path and file name are rebuilt on every click and are not cached, so each menu choice
    ''' replaces the movie that is playing at that moment.
    ''' </summary>
    Private Sub AutorToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AutorToolStripMenuItem1.Click
        Dim caminho As String
        Dim caminhoAtual As String

        caminho = Application.StartupPath

        caminhoAtual = getCaminhoFlash(caminho)
        AxShockwaveFlash1.Stop()
        ' The Autor item plays tv.swf, a file name unrelated to its menu text.
        AxShockwaveFlash1.Movie = caminhoAtual + "\tv.swf"
        AxShockwaveFlash1.Play()
    End Sub

    Private Sub SobreToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SobreToolStripMenuItem.Click
        Dim caminho As String
        Dim caminhoAtual As String

        caminho = Application.StartupPath

        caminhoAtual = getCaminhoFlash(caminho)
        AxShockwaveFlash1.Stop()
        ' The Sobre item loads about.swf through the same Stop, Movie, Play sequence.
        AxShockwaveFlash1.Movie = caminhoAtual + "\about.swf"
        AxShockwaveFlash1.Play()
    End Sub

    Private Sub PrincipalToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrincipalToolStripMenuItem.Click
        Dim caminho As String
        Dim caminhoAtual As String

        caminho = Application.StartupPath

        caminhoAtual = getCaminhoFlash(caminho)
        AxShockwaveFlash1.Stop()
        ' The Introdução menu item plays Garverio.swf.
        AxShockwaveFlash1.Movie = caminhoAtual + "\Garverio.swf"
        AxShockwaveFlash1.Play()
    End Sub

    Private Sub SairToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SairToolStripMenuItem.Click
        ' Closing the form does not call Stop on the player first, unlike the handlers that load a
        ' movie.
        Me.Close()
    End Sub


End Class
