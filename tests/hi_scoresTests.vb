'The hi-score screen, opened as the program opens it, on a database made from the shipped schema
'in a new folder that stands for the device's root and is the current directory.
Public Class hi_scoresTests
    Implements IDisposable

    ''' <summary>
    ''' The constructor changes the current directory for the whole process, so Dispose puts this
    ''' one back.
    ''' </summary>
    Private ReadOnly startFolder As String = Environment.CurrentDirectory
    ''' <summary>
    ''' A random name under the temp folder gives each test its own empty root.
    ''' </summary>
    Private ReadOnly root As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())

    Public Sub New()
        Directory.CreateDirectory(Path.Combine(root, "My Documents"))
        ' SqlCeConnection trims leading backslashes from its Data Source and resolves the rest
        ' against the current directory, so a path like \x lands under this root.
        Environment.CurrentDirectory = root
        ' The schema script is read from beside the test assembly; Execute's SqliteConnection does
        ' not fail on a missing file, so this first call creates the database.
        Execute(File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "chainreact_dbase.sql")))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' ToArray copies the list first, because closing a form removes it from OpenForms during
        ' the loop.
        For Each form As Form In Application.OpenForms.Cast(Of Form).ToArray()
            form.Close()
        Next
        Environment.CurrentDirectory = startFolder
        Directory.Delete(root, True)
    End Sub

    'runs sql on the test's database, with the values as @p0, @p1, ...
    Private Sub Execute(ByVal sql As String, ByVal ParamArray values As Object())
        ' A new connection per call closes the file after each statement, before the form opens
        ' it.
        Using cnn As New SqliteConnection("Data Source=" & Path.Combine(root, "My Documents", "chainreact_dbase.sdf"))
            cnn.Open()
            Dim command As New SqliteCommand(sql, cnn)
            For i As Integer = 0 To values.Length - 1
                command.Parameters.AddWithValue("@p" & i, values(i))
            Next
            command.ExecuteNonQuery()
        End Using
    End Sub

    'stores rows given as name, score, name, score, ...
    Private Sub Store(ByVal ParamArray rows As Object())
        ' Step 2 pairs each name with the score after it; an odd count makes rows(i + 1) go out of
        ' range.
        For i As Integer = 0 To rows.Length - 1 Step 2
            Execute("INSERT INTO hi_scores (player_name, game_score) VALUES (@p0, @p1)", rows(i), rows(i + 1))
        Next
    End Sub

    Private Shared Function Open() As hi_scores
        Dim form As New hi_scores
        form.Show()
        Return form
    End Function

    'the texts of playerLabel1..10 or of secLabel1..10
    Private Shared Function Slots(ByVal form As hi_scores, ByVal label As String) As String()
        Return Enumerable.Range(1, 10).Select(Function(i) form.Controls(label & i).Text).ToArray()
    End Function

    Private Shared Sub Click(ByVal form As hi_scores, ByVal picture As String)
        ' OnClick is protected, so reflection raises Click on the picture as a user's click would.
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(form.Controls(picture), {EventArgs.Empty})
    End Sub

    <Fact>
    Public Sub BothMenuPicturesOpenANewHomeScreen()
        Dim scores As hi_scores = Open()
        Click(scores, "PictureBox1")
        ' Single throws unless exactly one home is open, so the second lookup proves the first
        ' home was replaced rather than joined.
        Dim first As home = Application.OpenForms.OfType(Of home)().Single()
        Click(scores, "PictureBox8")
        Dim second As home = Application.OpenForms.OfType(Of home)().Single()
        Assert.True(first.IsDisposed)
        Assert.NotSame(first, second)
        Assert.True(second.Visible)
        Assert.True(scores.Visible)
    End Sub

    <Fact>
    Public Sub ShowsEachStoredScoreOnceLowestFirstAndBlanksZero()
        ' The two identical bob rows must show once, and dee's score of 0 shows as a blank next to
        ' her name.
        Store("cy", 30, "ann", 10, "bob", 20, "bob", 20, "dee", 0)
        Dim form As hi_scores = Open()
        Assert.Equal({"dee", "ann", "bob", "cy", "", "", "", "", "", ""}, Slots(form, "playerLabel"))
        Assert.Equal({"", "10", "20", "30", "", "", "", "", "", ""}, Slots(form, "secLabel"))
    End Sub

    <Fact>
    Public Sub ShowsOnlyTheFirstTenRows()
        ' Twelve rows scored 1 to 12, of which only p1 to p10 fit the ten slots.
        For i As Integer = 1 To 12
            Store("p" & i, i)
        Next
        Dim form As hi_scores = Open()
        Assert.Equal(Enumerable.Range(1, 10).Select(Function(i) "p" & i), Slots(form, "playerLabel"))
        Assert.Equal(Enumerable.Range(1, 10).Select(Function(i) CStr(i)), Slots(form, "secLabel"))
    End Sub

    <Fact>
    Public Sub GetScoresAgainFillsTheSlotsFromSlotOne()
        Store("ann", 10, "bob", 20, "cy", 30)
        Dim form As hi_scores = Open()
        ' Stored after the form loaded, so dee shows only if getScores reads again, and her lowest
        ' score must take slot one.
        Store("dee", 5)
        form.getScores()
        Assert.Equal({"dee", "ann", "bob", "cy", "", "", "", "", "", ""}, Slots(form, "playerLabel"))
        Assert.Equal({"5", "10", "20", "30", "", "", "", "", "", ""}, Slots(form, "secLabel"))
    End Sub
End Class
