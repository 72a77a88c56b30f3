''' <summary>
''' A month calendar only: no table of the database holds diary entries, so nothing is stored.
''' </summary>
Public Class Diary

End Class
