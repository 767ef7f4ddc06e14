'starts the program on the hi-score screen
Module Program
    Sub Main()
        Application.Run(New hi_scores)
    End Sub
End Module
