' Stand-in for ComponentOne's True DBGrid (C1.Win.C1TrueDBGrid), which no package registry here
' serves: the grid and its dropdown hand on to Windows Forms' DataGridView.
Namespace Global.C1.Win.C1TrueDBGrid

    Public Class C1TrueDBGrid
        Inherits DataGridView
    End Class

    Public Class C1TrueDBDropdown
        Inherits DataGridView
    End Class

End Namespace
