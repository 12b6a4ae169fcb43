''' <summary>
''' Sighting history of one species. The caller adds the columns and rows to ListView, sets
''' TitleLabel and shows it with ShowDialog; EndButton closes it as Cancel.
''' </summary>
Public Class HistoryForm

End Class
