''' <summary>
''' The program's start: reads the user from TBL_USER_MASTER and opens home for them.
''' </summary>
Module Startup
    Sub Main()
        Application.EnableVisualStyles()
        Dim con As New DBConectivity
        Application.Run(New home(con.fill("SELECT USER_ID,USER_NAME FROM TBL_USER_MASTER")))
    End Sub
End Module
