''' <summary>
''' Drives Form1 through its menu items and checks the getCaminhoFlash path helper.
''' </summary>
Public Class Form1Tests

    ''' <summary>
    ''' Each row gives a top menu name, a drop-down item name, and the file suffix expected after
    ''' the flash folder.
    ''' </summary>
    <Theory>
    <InlineData("MatemáticaToolStripMenuItem", "AdiçãoToolStripMenuItem", "\Mathematics-Addition.swf")>
    <InlineData("MatemáticaToolStripMenuItem", "SubtraçãoToolStripMenuItem", "\Mathematics-Subtraction.swf")>
    <InlineData("MatemáticaToolStripMenuItem", "MultiplicaçãoToolStripMenuItem", "\Mathematics-Multiplication.swf")>
    <InlineData("MatemáticaToolStripMenuItem", "DivisãoToolStripMenuItem", "\Mathematics-Division.swf")>
    <InlineData("MatemáticaToolStripMenuItem", "PrincipalToolStripMenuItem", "\Garverio.swf")>
    <InlineData("AjudaToolStripMenuItem", "SobreToolStripMenuItem", "\about.swf")>
    <InlineData("AjudaToolStripMenuItem", "AutorToolStripMenuItem1", "\tv.swf")>
    Public Sub LessonItemPlaysItsMovieInPlaceOfThePreviousOne(menu As String, item As String, movie As String)
        Using form As New Form1()
            form.Show()
            ' Another movie is already playing, so the test fails unless the click replaces it.
            form.AxShockwaveFlash1.Movie = "antes.swf"
            form.AxShockwaveFlash1.Play()

            ' Lookups go by Name; a wrong name gives Nothing and this line throws.
            CType(form.MainMenuStrip.Items(menu), ToolStripMenuItem).DropDownItems(item).PerformClick()

            Assert.Equal(getCaminhoFlash(Application.StartupPath) & movie, form.AxShockwaveFlash1.Movie)
            ' Play copies Movie into Text, so this proves Play ran after the new path was set.
            Assert.Equal(form.AxShockwaveFlash1.Movie, form.AxShockwaveFlash1.Text)
            Assert.True(form.AxShockwaveFlash1.Playing)
        End Using
    End Sub

    <Fact>
    Public Sub SairClosesTheWindow()
        ' No Using here: closing a shown modeless form disposes it, which the assertion below
        ' checks.
        Dim form As New Form1()
        form.Show()

        form.SairToolStripMenuItem.PerformClick()

        Assert.True(form.IsDisposed)
    End Sub

    ''' <summary>
    ''' Only the last lowercase "\bin\" segment changes; "\binarios\" is no match, and "/bin/" or
    ''' "\Bin\" stay as given.
    ''' </summary>
    <Theory>
    <InlineData("C:\App\bin\Debug", "C:\App\Flash\Debug")>
    <InlineData("C:\binarios\bin\App\bin\Debug", "C:\binarios\bin\App\Flash\Debug")>
    <InlineData("/home/app/bin/Debug", "/home/app/bin/Debug")>
    <InlineData("C:\App\Bin\Debug", "C:\App\Bin\Debug")>
    Public Sub GetCaminhoFlashReplacesOnlyTheLastBinFolder(caminho As String, esperado As String)
        Assert.Equal(esperado, getCaminhoFlash(caminho))
    End Sub
End Class
