Imports System.Drawing
Imports System.Reflection
Imports System.Windows.Forms
Imports Microsoft.VisualBasic.ApplicationServices
Imports Xunit
Imports 定时关机

''' <summary>
''' Each job of the program, driven through its own forms and its own My.MyApplication.
''' </summary>
Public Class ProgramTests

    <Fact>
    Public Sub Button3ShowsForm1AndClosesThePage()
        Dim page As New 推广页()
        page.Show()
        ' The page is shown first because PerformClick does nothing on a button that cannot be
        ' selected; the Click handler runs before PerformClick returns, so its effects can be
        ' checked next.
        CType(page.Controls("Button3"), Button).PerformClick()
        ' Single fails if no Form1 is open, or if more than one is.
        Dim main As Form1 = Application.OpenForms.OfType(Of Form1)().Single()
        Assert.True(main.Visible)
        Assert.True(page.IsDisposed)
        ' Closing the window keeps a later run of this test seeing exactly one Form1.
        main.Close()
    End Sub

    <Fact>
    Public Sub PageShowsTheLogoBitmap()
        Using page As New 推广页()
            Assert.IsType(Of Bitmap)(CType(page.Controls("PictureBox1"), PictureBox).Image)
        End Using
    End Sub

    <Fact>
    Public Sub ApplicationStartsOnThePageAndOutlivesIt()
        Dim app As Object = Activator.CreateInstance(GetType(推广页).Assembly.GetType("定时关机.My.MyApplication"))
        Dim flags As BindingFlags = BindingFlags.Instance Or BindingFlags.NonPublic
        ' AfterAllFormsClose keeps the application alive once the page closes, as long as Form1 is
        ' still open.
        Assert.Equal(ShutdownMode.AfterAllFormsClose, app.GetType().GetProperty("ShutdownStyle", flags).GetValue(app))
        ' OnCreateMainForm assigns MainForm, so it must run before MainForm is read.
        app.GetType().GetMethod("OnCreateMainForm", flags).Invoke(app, Nothing)
        Assert.IsType(Of 推广页)(app.GetType().GetProperty("MainForm", flags).GetValue(app))
    End Sub
End Class
