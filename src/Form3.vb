'The monthly calendar window: a MonthCalendar, which opens on the current month.
Public Class Form3

End Class
