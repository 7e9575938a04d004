Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports Xunit

' The form reads and writes StaggerData.csv in the working folder, so the tests change it and
' must not run side by side.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the stagger calculator form through its own controls, each test in a fresh temporary
''' working folder, so StaggerData.csv holds only what the test wrote. The constructor enters that
''' folder, and Dispose closes the form, returns to the old folder and deletes the temporary one.
''' Start must run before Field, Click, Names or Inputs, which all read the form it creates, while
''' Rows reads the file the form saved.
''' </summary>
Public Class frmStaggerCalcTests
    Implements IDisposable

    ''' <summary>
    ''' Columns follow the Inputs order: name, comments, radius, tire circumference, track width and
    ''' banking; Beta is last, so Start loads it.
    ''' </summary>
    Private Const TwoTracks As String = "Alpha, dry slick, 90.0, 82.0, 68.0, 12.0" & vbCrLf &
                                        "Beta, fast, 120.0, 84.0, 72.0, 18.0" & vbCrLf

    ''' <summary>
    ''' Captured before the constructor changes directory, so Dispose can restore it.
    ''' </summary>
    Private ReadOnly oldFolder As String = Directory.GetCurrentDirectory()
    Private ReadOnly folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    Private form As frmStaggerCalc

    Public Sub New()
        Directory.CreateDirectory(folder)
        Directory.SetCurrentDirectory(folder)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If form IsNot Nothing Then form.Dispose()
        Directory.SetCurrentDirectory(oldFolder)
        ' The old folder is made current first, so the temporary folder is no longer in use when
        ' it and its contents are deleted.
        Directory.Delete(folder, True)
    End Sub

    ' Opens the form as the program does, on whatever StaggerData.csv the test wrote first.
    Private Sub Start(Optional data As String = Nothing)
        ' With no data no file exists, so the form starts on its default values.
        If data IsNot Nothing Then File.WriteAllText("StaggerData.csv", data)
        form = New frmStaggerCalc()
        form.Show()
    End Sub

    Private Function Field(name As String) As Control
        ' Only direct child controls of the form are searched, so a name not found gives Nothing
        ' and Click then fails.
        Return form.Controls(name)
    End Function

    Private Sub Click(name As String)
        CType(Field(name), Button).PerformClick()
    End Sub

    Private Function Names() As String()
        Return CType(Field("cbFileNames"), ComboBox).Items.Cast(Of String)().ToArray()
    End Function

    Private Function Inputs() As String()
        Return {"cbFileNames", "tbComments", "tbRadius", "tbTireCirc", "tbTrackWidth", "tbBanking"}.
            Select(Function(n) Field(n).Text).ToArray()
    End Function

    Private Function Rows() As String()
        Return File.ReadAllLines("StaggerData.csv")
    End Function

    <Fact>
    Public Sub StartListsSavedTracksAndLoadsTheLastOne()
        Start(TwoTracks)

        Assert.Equal({"Alpha", "Beta"}, Names())
        Assert.Equal({"Beta", "fast", "120.0", "84.0", "72.0", "18.0"}, Inputs())
        Assert.Equal("3.99", Field("tbStagger").Text)
        ' Outside tire is tire circumference plus stagger: 84.0 + 3.99 = 87.99, as the defaults
        ' give 80.0 + 4.6 = 84.6.
        Assert.Equal("87.99", Field("tbTireCircOutside").Text)
    End Sub

    <Fact>
    Public Sub CalculateGivesStaggerAndOutsideTireForTheDefaults()
        Start()

        Click("btnCalc")

        Assert.Equal("4.6", Field("tbStagger").Text)
        Assert.Equal("84.6", Field("tbTireCircOutside").Text)
    End Sub

    <Fact>
    Public Sub SaveAppendsTheTrackAndListsIt()
        Start()
        Field("cbFileNames").Text = "Oval"

        Click("btnSave")

        Assert.Equal({"Oval, Track Comments, 100.0, 80.0, 70.0, 10.0"}, Rows())
        Assert.Equal({"Oval"}, Names())
    End Sub

    <Fact>
    Public Sub PickingASavedTrackLoadsItsValues()
        Start(TwoTracks)
        Dim list = CType(Field("cbFileNames"), ComboBox)
        list.SelectedIndex = 0

        ' Setting SelectedIndex in code does not raise SelectionChangeCommitted, so the protected
        ' handler is invoked by reflection to act as a user pick.
        GetType(ComboBox).GetMethod("OnSelectionChangeCommitted", BindingFlags.NonPublic Or BindingFlags.Instance).
            Invoke(list, {EventArgs.Empty})

        Assert.Equal({"Alpha", "dry slick", "90.0", "82.0", "68.0", "12.0"}, Inputs())
        Assert.Equal("5.05", Field("tbStagger").Text)
    End Sub

    <Fact>
    Public Sub SaveReplacesTheSameNameOnlyAndPutsItLast()
        Start("alpha, lower case, 95.0, 81.0, 69.0, 11.0" & vbCrLf & TwoTracks)
        Field("cbFileNames").Text = "Alpha"
        Field("tbRadius").Text = "110.0"

        Click("btnSave")

        ' The name match is case-sensitive: alpha stays, while Alpha is replaced and moved last,
        ' keeping Beta's loaded values apart from the new radius.
        Assert.Equal({"alpha, lower case, 95.0, 81.0, 69.0, 11.0",
                      "Beta, fast, 120.0, 84.0, 72.0, 18.0",
                      "Alpha, fast, 110.0, 84.0, 72.0, 18.0"}, Rows())
        Assert.Equal({"alpha", "Beta", "Alpha"}, Names())
    End Sub

    <Fact>
    Public Sub SaveDropsCommasAndCommentLineBreaks()
        Start()
        Field("cbFileNames").Text = "Oval, East"
        Field("tbComments").Text = "wet, then" & vbCrLf & "dry"

        Click("btnSave")

        ' Commas are dropped from the name and the comments, and the comment's line break becomes
        ' one space.
        Assert.Equal({"Oval East, wet then dry, 100.0, 80.0, 70.0, 10.0"}, Rows())
    End Sub

End Class
