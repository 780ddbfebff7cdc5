''' <summary>
''' The right column of rptTheKTX's card fronts: the same card as the left column.
''' </summary>
Public Class rptTheKTX_SubRight
    Inherits rptTheKTX_SubLeft
End Class
