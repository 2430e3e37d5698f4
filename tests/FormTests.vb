Imports System.Drawing
Imports System.Reflection
Imports System.Windows.Forms
Imports Microsoft.VisualBasic.ApplicationServices
Imports Xunit

Public Class FormTests

    ''' <summary>Builds the main form the way the program's start does, through OnCreateMainForm, and shows it.</summary>
    Private Shared Function ShowMainForm() As Form1
        Dim app As New My.MyApplication()
        ' OnCreateMainForm is non-public, so reflection calls it. It sets the application's
        ' MainForm, which the next line reads through the base class's non-public property.
        GetType(My.MyApplication).GetMethod("OnCreateMainForm", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(app, Nothing)
        Dim form = CType(GetType(WindowsFormsApplicationBase).GetProperty("MainForm", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(app, Nothing), Form1)
        form.Show()
        ' DoEvents pumps pending window messages, so the shown form finishes handling them before
        ' the caller asserts.
        Application.DoEvents()
        Return form
    End Function

    ''' <summary>Raises a tick through the form's own Timer1.</summary>
    Private Shared Sub Tick(ByVal form As Form1)
        ' Invoking Timer's protected OnTick raises Tick at once, so tests step the slideshow
        ' without waiting for the interval.
        GetType(Timer).GetMethod("OnTick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(form.Timer1, New Object() {EventArgs.Empty})
    End Sub

    <Fact>
    Public Sub StartShowsTheFormAndRunsLoad()
        Using form = ShowMainForm()
            Assert.Equal(16, form.Controls.OfType(Of PictureBox)().Count(Function(p) p.Name <> "PictureBox1"))
            Tick(form)
            Assert.EndsWith("Arka Planlar\2.jpg", form.PictureBox1.ImageLocation)
        End Using
    End Sub

    <Fact>
    Public Sub SlideshowLoadsEachBackgroundInTurnAndStartsAgain()
        ' The form is declared outside Using so Timer1 can still be checked after disposal.
        Dim form = ShowMainForm()
        Using form
            ' WaitOnLoad makes loading synchronous, so Image is set when its size is read.
            form.PictureBox1.WaitOnLoad = True
            ' Range(2, 19) yields 2 through 20, then 1, so twenty ticks must wrap back to the
            ' first background.
            For Each number In Enumerable.Range(2, 19).Concat({1})
                Tick(form)
                Assert.EndsWith("Arka Planlar\" & number & ".jpg", form.PictureBox1.ImageLocation)
                Assert.Equal(New Size(1018, 202), form.PictureBox1.Image.Size)
            Next
        End Using
        ' Disposing the window disposes Timer1 with it, so the slideshow stops.
        Assert.False(form.Timer1.Enabled)
    End Sub
End Class
