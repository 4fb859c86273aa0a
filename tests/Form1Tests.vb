' Drives Form1 as My.Application shows it. Under the test host, Application.StartupPath is the
' test output folder: the save tests lay the add-on's files out there and remove them afterwards.
Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' Each test gets its own Form1, because xUnit constructs the test class afresh for every Fact
    ''' and disposes it afterwards.
    ''' </summary>
    Private ReadOnly Window As New Form1()

    Public Sub New()
        ' Showing the window raises its Load event, so the controls are set up before any test
        ' reads them.
        Window.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Window.Close()
        ' Both folders are deleted with their contents, so each test starts without texture or
        ' design files, which the missing-file tests rely on.
        For Each Folder In {"Textures", "Kennzeichen"}
            If Directory.Exists(Beside(Folder)) Then Directory.Delete(Beside(Folder), True)
        Next
    End Sub

    ' The path of a file or folder in the program's own folder, where Button1_Click looks.
    Private Shared Function Beside(File As String) As String
        Return Path.Combine(Application.StartupPath, File)
    End Function

    Private Function Find(Of T As Control)(Name As String) As T
        ' Looks only among the form's direct child controls by name; a wrong name gives Nothing
        ' rather than an error here.
        Return CType(Window.Controls(Name), T)
    End Function

    Private Function PreviewColour() As Integer
        ' Samples the top-left pixel as an ARGB integer so it compares directly with Color.ToArgb.
        Return CType(Find(Of PictureBox)("PictureBox2").Image, Bitmap).GetPixel(0, 0).ToArgb()
    End Function

    Private Sub Lay(File As String, Text As String)
        Dim Target = Beside(File)
        ' Creates the subfolder if needed; it does nothing when the folder already exists.
        Directory.CreateDirectory(Path.GetDirectoryName(Target))
        IO.File.WriteAllText(Target, Text)
    End Sub

    ' Clicks "Design Speichern" and closes the message box it opens from a timer; returns how many
    ' windows beside Form1 were closed.
    Private Function Save() As Integer
        Dim Closed = 0
        ' A WinForms timer ticks on the UI thread, and the modal message box keeps pumping
        ' messages, so Tick runs while PerformClick is still blocked.
        Using Closer As New Timer With {.Interval = 200}
            AddHandler Closer.Tick, Sub()
                                        ' ToList takes a snapshot first, because closing a form
                                        ' changes Application.OpenForms during the loop.
                                        For Each Open In Application.OpenForms.Cast(Of Form)().Where(Function(F) F IsNot Window).ToList()
                                            Open.Close()
                                            Closed += 1
                                        Next
                                    End Sub
            Closer.Start()
            Find(Of Button)("Button1").PerformClick()
        End Using
        Return Closed
    End Function

    <Fact>
    Public Sub StartListsTheDesignsAndShowsOriginal()
        Dim List = Find(Of ListBox)("ListBox1")
        ' The items are compared in order, so the list's order is part of the check.
        Assert.Equal({"Original", "Wunsch Volvo2", "FBI Gelb", "FBI Weiß", "FBI NYC", "FBI Nevada", "FBI Hawaii"}, List.Items.Cast(Of String)())
        Assert.Equal("Original", List.Text)
        Assert.Equal(Color.White.ToArgb(), PreviewColour())
    End Sub

    <Fact>
    Public Sub PickingADesignShowsItsPreview()
        Find(Of ListBox)("ListBox1").Text = "FBI Nevada"
        Assert.Equal(Color.FromArgb(0, 160, 0).ToArgb(), PreviewColour())
    End Sub

    <Fact>
    Public Sub SaveCopiesThePickedDesignOverTheTexture()
        Lay("Textures/Kennzeichen.ptx", "old")
        Lay("Kennzeichen/FBIweiß.ptx", "white")
        Find(Of ListBox)("ListBox1").Text = "FBI Weiß"
        ' Exactly one window besides Form1, the message box, must have opened.
        Assert.Equal(1, Save())
        Assert.Equal("white", File.ReadAllText(Beside("Textures/Kennzeichen.ptx")))
    End Sub

    <Fact>
    Public Sub SaveWithoutTheTextureShowsTheErrorAndCopiesNothing()
        Lay("Kennzeichen/FBIweiß.ptx", "white")
        Find(Of ListBox)("ListBox1").Text = "FBI Weiß"
        Assert.Equal(1, Save())
        Assert.False(File.Exists(Beside("Textures/Kennzeichen.ptx")))
    End Sub

    <Fact>
    Public Sub SaveWithoutTheDesignShowsTheErrorAndKeepsTheTexture()
        Lay("Textures/Kennzeichen.ptx", "old")
        Find(Of ListBox)("ListBox1").Text = "FBI Weiß"
        Assert.Equal(1, Save())
        ' The texture must still hold its old text.
        Assert.Equal("old", File.ReadAllText(Beside("Textures/Kennzeichen.ptx")))
    End Sub
End Class
