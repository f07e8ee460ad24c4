Public Class CApp
    ''' <summary>
    ''' Images of frmMain's ImageList that mark heading nodes of the lesson tree.
    ''' </summary>
    Public Enum ImageIndex
        home
        naslov
        podnaslov1
    End Enum
End Class
