''' <summary>
''' Shown by Player_Load while the trial runs: TrialDayLeft tells the days left, Continue goes on
''' with the trial (OK) and closing the dialog ends the program (Cancel).
''' </summary>
Public Class VIPTrial

End Class
