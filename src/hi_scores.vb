' Reads the hi_scores table from a SQL Server Compact database file and shows up to ten player
' names and scores on this form. Loading the form calls getScores, which fills ten pairs of name
' and score fields in the order the rows come back, then copies each pair into a matching pair of
' labels. Two picture-box handlers each replace any open home form with a new one and show it.
Imports System.Data.SqlServerCe

Public Class hi_scores

    'declare variables'
    Dim loopcounter As Integer = 1
    ''' <summary>
    ''' getScores sets these counters back to 1 at the start of each call, so every call fills the
    ''' slots from slot one.
    ''' </summary>
    Dim parentloopcounter As Integer = 1
    ''' <summary>
    ''' Slots one to ten hold names in the order the query returns them, so player1 belongs to the
    ''' row with the lowest game_score.
    ''' </summary>
    Dim player1 As String
    Dim player2 As String
    Dim player3 As String
    Dim player4 As String
    Dim player5 As String
    Dim player6 As String
    Dim player7 As String
    Dim player8 As String
    Dim player9 As String
    Dim player10 As String
    Dim levelscompleted1 As Integer
    Dim levelscompleted2 As Integer
    Dim levelscompleted3 As Integer
    Dim levelscompleted4 As Integer
    Dim levelscompleted5 As Integer
    Dim levelscompleted6 As Integer
    Dim levelscompleted7 As Integer
    Dim levelscompleted8 As Integer
    Dim levelscompleted9 As Integer
    Dim levelscompleted10 As Integer
    ''' <summary>
    ''' Each score slot pairs with the player slot of the same number; an unset Integer stays 0,
    ''' which getScores shows as a blank label.
    ''' </summary>
    Dim game_score1 As Integer
    Dim game_score2 As Integer
    Dim game_score3 As Integer
    Dim game_score4 As Integer
    Dim game_score5 As Integer
    Dim game_score6 As Integer
    Dim game_score7 As Integer
    Dim game_score8 As Integer
    Dim game_score9 As Integer
    Dim game_score10 As Integer

    'event fires when menu button clicked, goes to home screen
    Private Sub PictureBox1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        ' Any existing home form is closed before a new one is created, so formTracker only
        ' references the latest instance; this form itself stays open.
        If formTracker.frmhome Is Nothing Then
            formTracker.frmhome = New home
        Else
            formTracker.frmhome.Close()
            formTracker.frmhome = New home
        End If
        formTracker.frmhome.Show()
    End Sub

    'fires when form loads, gets scores from database and fills various labels'
    Private Sub high_scores_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' getScores runs on every load, so the labels show the table as it is when the form opens.
        getScores()
    End Sub

    'Method that retrieves the top ten scores
    Public Sub getScores()
        'open database connection
        Dim connectionString As String
        Dim cnn As SqlCeConnection
        Dim dr As SqlCeDataReader
        Dim dc As SqlCeCommand
        connectionString = "Data Source=\My Documents\chainreact_dbase.sdf"
        ' Both counters are fields, so without this reset a second call would start past slot ten
        ' and fill nothing.
        loopcounter = 1
        parentloopcounter = 1
        cnn = New SqlCeConnection(connectionString)
        cnn.Open()
        Dim SQL As String
        'sql statement to get high scores, sorted by score'
        SQL = "SELECT DISTINCT player_name,game_score FROM hi_scores ORDER BY game_score ASC"
        'command object with sql statement and connection to the database'
        dc = New SqlCeCommand(SQL, cnn)
        'datareader executes command and reads data that is retrieved'
        dr = dc.ExecuteReader()
        ' Every row is still read after slot ten is filled; the guard below only stops the
        ' assignments.
        Do While dr.Read()
            ' DISTINCT applies to the name and score pair, so one player with three different
            ' scores can take three slots, while an exact repeat takes only one.
            If parentloopcounter < 11 Then
                If loopcounter = 1 Then
                    player1 = dr("player_name")
                    game_score1 = dr("game_score")
                ElseIf loopcounter = 2 Then
                    player2 = dr("player_name")
                    game_score2 = dr("game_score")
                ElseIf loopcounter = 3 Then
                    player3 = dr("player_name")
                    game_score3 = dr("game_score")
                ElseIf loopcounter = 4 Then
                    player4 = dr("player_name")
                    game_score4 = dr("game_score")
                ElseIf loopcounter = 5 Then
                    player5 = dr("player_name")
                    game_score5 = dr("game_score")
                ElseIf loopcounter = 6 Then
                    player6 = dr("player_name")
                    game_score6 = dr("game_score")
                ElseIf loopcounter = 7 Then
                    player7 = dr("player_name")
                    game_score7 = dr("game_score")
                ElseIf loopcounter = 8 Then
                    player8 = dr("player_name")
                    game_score8 = dr("game_score")
                ElseIf loopcounter = 9 Then
                    player9 = dr("player_name")
                    game_score9 = dr("game_score")
                ElseIf loopcounter = 10 Then
                    player10 = dr("player_name")
                    game_score10 = dr("game_score")
                    ' Setting the outer counter to 11 after the tenth row makes the check above
                    ' false for all remaining rows.
                    parentloopcounter = 11
                End If
                loopcounter = loopcounter + 1
            End If
        Loop
        ' Slots past the number of rows returned are not written, so they keep values from an
        ' earlier call, or their defaults on the first call.
        dr.Close()
        'close connection'
        cnn.Close()

        'set the various labels to the retrieved variables'
        Me.playerLabel1.Text = player1
        ' The Integer converts to text, so a zero score or an unfilled slot gives "0", which the
        ' check turns into a blank; for example 0 shows nothing and 45 shows 45.
        Me.secLabel1.Text = game_score1
        If Me.secLabel1.Text = "0" Then
            Me.secLabel1.Text = ""
        End If
        Me.playerLabel2.Text = player2
        Me.secLabel2.Text = game_score2
        If Me.secLabel2.Text = "0" Then
            Me.secLabel2.Text = ""
        End If
        Me.playerLabel3.Text = player3
        Me.secLabel3.Text = game_score3
        If Me.secLabel3.Text = "0" Then
            Me.secLabel3.Text = ""
        End If
        Me.playerLabel4.Text = player4
        Me.secLabel4.Text = game_score4
        If Me.secLabel4.Text = "0" Then
            Me.secLabel4.Text = ""
        End If
        Me.playerLabel5.Text = player5
        Me.secLabel5.Text = game_score5
        If Me.secLabel5.Text = "0" Then
            Me.secLabel5.Text = ""
        End If
        Me.playerLabel6.Text = player6
        Me.secLabel6.Text = game_score6
        If Me.secLabel6.Text = "0" Then
            Me.secLabel6.Text = ""
        End If
        Me.playerLabel7.Text = player7
        Me.secLabel7.Text = game_score7
        If Me.secLabel7.Text = "0" Then
            Me.secLabel7.Text = ""
        End If
        Me.playerLabel8.Text = player8
        Me.secLabel8.Text = game_score8
        If Me.secLabel8.Text = "0" Then
            Me.secLabel8.Text = ""
        End If
        Me.playerLabel9.Text = player9
        Me.secLabel9.Text = game_score9
        If Me.secLabel9.Text = "0" Then
            Me.secLabel9.Text = ""
        End If
        Me.playerLabel10.Text = player10
        Me.secLabel10.Text = game_score10
        If Me.secLabel10.Text = "0" Then
            Me.secLabel10.Text = ""
        End If

    End Sub

    ''' <summary>
    ''' Behaves like the menu button handler: it replaces any home form recorded in formTracker with
    ''' a new instance and shows it.
    ''' </summary>
    Private Sub PictureBox8_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox8.Click
        If formTracker.frmhome Is Nothing Then
            formTracker.frmhome = New home
        Else
            formTracker.frmhome.Close()
            formTracker.frmhome = New home
        End If
        formTracker.frmhome.Show()

    End Sub
End Class
