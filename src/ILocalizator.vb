''' <summary>
''' Declares the lookups, by resource key, for a text string, a stream, an image and an icon.
''' </summary>
Public Interface ILocalizator
    Function GetStr(key As String) As String
    Function GetStream(key As String) As IO.Stream
    Function GetImg(key As String) As Drawing.Image
    Function GetImgOrEmpty(key As String) As Drawing.Image
    Function GetIco(key As String) As Drawing.Icon
End Interface
