Imports FarPoint.Win.Spread

Namespace pelnodexModComSpread

    ''' <summary>Called by the search popup (SprSearchShow) after it has selected the row of a hit.</summary>
    Public Delegate Sub SelectedCellHandler(spread As FpSpread, row As Integer, column As Integer)

End Namespace
