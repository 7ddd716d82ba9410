' Declares the ucLineGraph class with no members here, under Option Explicit, which requires every
' variable to be declared.
Option Explicit On
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinChart

Public Class ucLineGraph

End Class
