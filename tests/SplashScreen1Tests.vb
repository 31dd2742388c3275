Imports System.IO
Imports Xunit

' Drives the real main window as a person would: its buttons, the logo's menu and the real file dialogs.
Public Class SplashScreen1Tests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance of this class for each fact, so every test gets its own fresh
    ''' form and its own temp path.
    ''' </summary>
    Private ReadOnly f As New SplashScreen1()
    ''' <summary>
    ''' A GUID name keeps runs from colliding, and Dispose deletes the file even when a test never
    ''' wrote it, since File.Delete ignores a missing file.
    ''' </summary>
    Private ReadOnly path As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString() & ".txt")

    Public Sub New()
        ' Showing the form raises its Load event and gives it real heights, which the fold test
        ' checks.
        f.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        f.Dispose()
        File.Delete(path)
    End Sub

    Private Function Item(ByVal name As String) As ToolStripItem
        ' Menu items are looked up by their Name in the logo's context menu.
        Return f.Controls("logo").ContextMenuStrip.Items(name)
    End Function

    ' Clicks the item and answers the file dialog it opens with fileName, or cancels it when fileName is
    ' Nothing. Under Mono the dialog is a form in Application.OpenForms. Returns whether a dialog opened.
    Private Function Answer(ByVal menuItem As ToolStripItem, ByVal fileName As String) As Boolean
        Dim asked = False
        ' A forms timer ticks on the UI thread, so it keeps firing inside the modal dialog's
        ' message loop while PerformClick is blocked waiting for that dialog to close.
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               ' The dialog is found by its type name and polled every 100 ms
                               ' until it appears.
                               Dim d = Application.OpenForms.OfType(Of Form)().FirstOrDefault(Function(x) x.GetType().Name = "DialogForm")
                               If d Is Nothing Then Return
                               ' The timer is stopped first so the same dialog is never answered
                               ' twice.
                               t.Stop()
                               asked = True
                               If fileName Is Nothing Then
                                   d.CancelButton.PerformClick()
                               Else
                                   ' The only editable combo box is taken to be the file name
                                   ' field.
                                   d.Controls.OfType(Of ComboBox)().First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = fileName
                                   d.AcceptButton.PerformClick()
                               End If
                           End Sub
        t.Start()
        menuItem.PerformClick()
        ' Once PerformClick returns, any dialog has closed; if none opened, asked is still False.
        t.Dispose()
        Return asked
    End Function

    <Fact>
    Public Sub OpensWithItsNoteAndLogo()
        Assert.StartsWith("TypePad by DalvaBex", f.Controls("tb").Text)
        Assert.Equal(New Drawing.Size(154, 108), CType(f.Controls("logo"), PictureBox).Image.Size)
    End Sub

    <Fact>
    Public Sub HideFoldsAndShowUnfolds()
        Dim sah = CType(f.Controls("sah"), Button), showy = CType(f.Controls("showy"), Button)
        sah.PerformClick()
        ' Folding leaves a 33-pixel strip, and unfolding restores 305, with each button enabled
        ' only when it can act.
        Assert.Equal(33, f.Height)
        Assert.True(showy.Enabled)
        Assert.False(sah.Enabled)
        showy.PerformClick()
        Assert.Equal(305, f.Height)
        Assert.False(showy.Enabled)
        Assert.True(sah.Enabled)
    End Sub

    <Fact>
    Public Sub CloseEndsTheWindow()
        CType(f.Controls("cl"), Button).PerformClick()
        Assert.True(f.IsDisposed)
    End Sub

    <Fact>
    Public Sub HideThisLogoHidesIt()
        Item("HideIt").PerformClick()
        Assert.False(f.Controls("logo").Visible)
    End Sub

    <Fact>
    Public Sub WebsiteItemOpensIntersite()
        Item("DalvaBexSite").PerformClick()
        Dim site = Application.OpenForms.OfType(Of intersite)().Single()
        Assert.True(site.Visible)
        Assert.IsType(Of WebBrowser)(site.Controls("wb"))
        site.Close()
    End Sub

    <Fact>
    Public Sub SaveAsWritesTheChosenFileAndCancelWritesNothing()
        ' Cancelling the first Save As leaves filetitle as Nothing.
        Assert.True(Answer(Item("SaveAsToolStripMenuItem"), Nothing))
        Assert.Null(f.filetitle)
        Assert.True(Answer(Item("SaveAsToolStripMenuItem"), path))
        Assert.Equal(f.Controls("tb").Text, File.ReadAllText(path))
        Assert.Equal(path, f.filetitle)
        Dim saved = File.ReadAllText(path)
        f.Controls("tb").Text = "changed"
        ' Cancelling after an edit must not rewrite the saved file.
        Assert.True(Answer(Item("SaveAsToolStripMenuItem"), Nothing))
        Assert.Equal(saved, File.ReadAllText(path))
    End Sub

    <Fact>
    Public Sub SaveAsksOnceThenWritesTheRememberedFile()
        f.Controls("tb").Text = "first"
        Assert.True(Answer(Item("SaveToolStripMenuItem"), path))
        Assert.Equal("first", File.ReadAllText(path))
        f.Controls("tb").Text = "second"
        ' The second Save opens no dialog and writes straight to the remembered path.
        Assert.False(Answer(Item("SaveToolStripMenuItem"), Nothing))
        Assert.Equal("second", File.ReadAllText(path))
    End Sub

    <Fact>
    Public Sub OpenReadsTheFileAndSaveOverwritesIt()
        File.WriteAllText(path, "opened note")
        Assert.True(Answer(Item("OpenToolStripMenuItem"), path))
        Assert.Equal("opened note", f.Controls("tb").Text)
        f.Controls("tb").Text = "changed"
        ' Opening a file sets the remembered path, so Save overwrites it without asking.
        Assert.False(Answer(Item("SaveToolStripMenuItem"), Nothing))
        Assert.Equal("changed", File.ReadAllText(path))
    End Sub
End Class
