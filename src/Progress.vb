''' <summary>
''' Fortschrittsanzeige für länger dauernde Arbeiten (Datenbankaufbau, Import).
''' Die Aufrufer setzen Label1 und ProgressBar1 selbst.
''' </summary>
Public Class Progress

End Class
