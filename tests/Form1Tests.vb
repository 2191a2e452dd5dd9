''' <summary>
''' The main window, its downloads and its product forms, reached through the same default
''' instances the program uses. The explorer.exe stand-in from stubs/ writes each link it is handed
''' to EXPLORER_LOG.
''' </summary>
Public Class Form1Tests
    ''' <summary>
    ''' Shared, so the constructor and Handed clear and read the same file.
    ''' </summary>
    Private Shared ReadOnly Log As String = IO.Path.Combine(IO.Path.GetTempPath(), "part-explorer.log")

    ''' <summary>
    ''' The test framework builds a new instance for each Fact, so this runs before every test: the
    ''' stub started through Shell inherits EXPLORER_LOG, the delete keeps links from an earlier
    ''' test out of the count, and Form1 is shown in case a test left it hidden.
    ''' </summary>
    Public Sub New()
        Environment.SetEnvironmentVariable("EXPLORER_LOG", Log)
        IO.File.Delete(Log)
        App.Forms.Form1.Show()
    End Sub

    ''' <summary>Waits until explorer.exe has been handed Count links, and returns them sorted.</summary>
    Private Shared Function Handed(ByVal Count As Integer) As String()
        Dim Links As String() = {}
        Dim Deadline As Date = Now.AddSeconds(10)
        ' Polls every 50 ms for at most 10 s and then returns what it has, so too few links fail
        ' the assertion. The stub processes run on their own and may write in any order, hence the
        ' sort, and the expected arrays are listed alphabetically.
        Do While Links.Length < Count AndAlso Now < Deadline
            Threading.Thread.Sleep(50)
            If IO.File.Exists(Log) Then Links = IO.File.ReadAllLines(Log)
        Loop
        Array.Sort(Links)
        Return Links
    End Function

    Private Shared Sub Click(ByVal Box As Windows.Forms.PictureBox)
        ' PictureBox has no PerformClick, so the protected Control.OnClick is invoked by
        ' reflection to raise Click as a real click would.
        GetType(Windows.Forms.Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Box, {EventArgs.Empty})
    End Sub

    <Fact>
    Public Sub MainFormOpensWithItsSixTabs()
        Assert.True(App.Forms.Form1.Visible)
        Assert.Equal({"推荐杀软", "国外杀软", "国内杀软", "急救箱", "安全工具", "防火墙/HIPS"}, App.Forms.Form1.推荐杀软.TabPages.Cast(Of Windows.Forms.TabPage).Select(Function(Page) Page.Text))
    End Sub

    <Fact>
    Public Sub PictureBoxesHandTheirLinksToExplorer()
        Click(App.Forms.Form1.PictureBox10)
        Click(App.Forms.Form1.PictureBox14)
        Click(App.Forms.Form1.PictureBox23)
        Assert.Equal({"http://down.360safe.com/360compkill5.1.0.1060-0206.zip",
                      "http://download.opch.net/OutpostProInstall_CH.exe",
                      "http://www.epoolsoft.com/pchunter/PCHunter_free.zip"}, Handed(3))
    End Sub

    <Fact>
    Public Sub ProductButtonOpensItsFormWhichDownloadsAndGoesBack()
        ' The tab is selected first because PerformClick does nothing for a button on a tab page
        ' that is not shown.
        App.Forms.Form1.推荐杀软.SelectedTab = App.Forms.Form1.TabPage2
        App.Forms.Form1.Button7.PerformClick()
        Assert.False(App.Forms.Form1.Visible)
        Assert.True(App.Forms.Form2.Visible)
        Assert.Equal("Avast！", App.Forms.Form2.Text)
        App.Forms.Form2.ButtonDownload.PerformClick()
        Assert.Equal({"https://www.avast.com/download"}, Handed(1))
        App.Forms.Form2.ButtonBack.PerformClick()
        Assert.True(App.Forms.Form1.Visible)
        Assert.False(App.Forms.Form2.Visible)
    End Sub

    <Fact>
    Public Sub ClosingAProductFormShowsForm1Again()
        App.Forms.Form1.推荐杀软.SelectedTab = App.Forms.Form1.TabPage2
        App.Forms.Form1.Button4.PerformClick()
        Assert.False(App.Forms.Form1.Visible)
        ' Close reports CloseReason.UserClosing, the case in which ProductForm's FormClosed
        ' handler shows Form1.
        App.Forms.Form5.Close()
        Assert.True(App.Forms.Form1.Visible)
    End Sub
End Class
