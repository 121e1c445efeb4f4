''' <summary>
''' Values shared between the forms.
''' </summary>
Module Module1
    ''' <summary>
    ''' How many saved favorites frmFavorites lists; frmMain sets it just before showing that form.
    ''' </summary>
    Public favoritesCount As Integer
End Module
