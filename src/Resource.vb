' Resolves keys to localized text, images and icons through the localizator that
' BaseLocalizator.GetLocalizator("") returns. Each lookup tries several variants of the key in a
' fixed order: trimmed, Pascal-cased, the last dotted segment, and the key with control-name
' prefixes stripped. If none is found, it falls back to a spaced-out key, a caller image or the
' default icon. SetCulture clears the cache through BaseLocalizator before it asks for the new
' culture's localizator. GetImageList lists the invariant resource set as ResInfo records.
Imports System.Text.RegularExpressions
Imports System.Reflection

Public Module ResourcesProxy
    ''' <summary>
    ''' Every match is removed, so a prefix and a suffix can both go: "txtNameLabel1" becomes
    ''' "Name". The lookaheads keep words such as "table" and "labor" intact.
    ''' </summary>
    Const STR_ResourcePrefix As String = "^cmd_|^btn|^cmn|^txt|^bts|^lb|^lab(?!or)|^mnu|^mn|^tab(?!le)|^img|^nav|Label[0-9]*$|KryptonLabel[0-9]*$"
    ''' <summary>
    ''' Matches the text after the last '.', ',', '/' or '\', so "Form1.Grid.Caption" yields
    ''' "Caption".
    ''' </summary>
    Const Regex_Leaf As String = "(?<=[\.,\/,\\]|^)[^\.,\/,\\]*$"
    ''' <summary>
    ''' Strips prefixes case-insensitively and trims, so "BTNClose " gives "Close".
    ''' </summary>
    Public Function GetResKey(text As String) As String
        Return Regex.Replace(text, STR_ResourcePrefix, String.Empty, RegexOptions.IgnoreCase).Trim
    End Function

    Public Sub SetCulture(_culture As String)
        BaseLocalizator.InvalidateCached()
        BaseLocalizator.GetLocalizator(_culture)
    End Sub

    ''' <summary>
    ''' A null or empty key returns an empty string; each stage below returns on the first non-empty
    ''' lookup.
    ''' </summary>
    Public Function ResStr(key As String) As String
        Try
            If String.IsNullOrEmpty(key) Then Return String.Empty
            Dim val = BaseLocalizator.GetLocalizator("").GetStr(key.Trim())
            If Not String.IsNullOrEmpty(val) Then Return val
            ' Worked example: "BTN_OK" misses, becomes "BtnOk", then loses "Btn" at the prefix
            ' strip and is looked up as "Ok" and "OK".
            key = PascalConv(key)
            val = BaseLocalizator.GetLocalizator("").GetStr(key)
            If Not String.IsNullOrEmpty(val) Then Return val
            ' The leaf lookup runs only for dotted keys.
            If key.Contains(".") Then
                val = BaseLocalizator.GetLocalizator("").GetStr(Regex.Match(key, Regex_Leaf).ToString)
                If Not String.IsNullOrEmpty(val) Then Return val
            End If
            key = Regex.Replace(key, STR_ResourcePrefix, String.Empty, RegexOptions.IgnoreCase).Trim
            val = BaseLocalizator.GetLocalizator("").GetStr(key)
            If Not String.IsNullOrEmpty(val) Then Return val
            val = BaseLocalizator.GetLocalizator("").GetStr(key.ToUpper)
            If Not String.IsNullOrEmpty(val) Then Return val
        Catch ex As Exception
            ' Returns the key in whatever form it had reached when the exception occurred.
            Return key
        End Try
        ' When nothing is found, the displayed text is built from the key itself, e.g.
        ' "CustomerName" becomes "Customer Name".
        Return SplitWord(key)
    End Function

    ''' <summary>
    ''' Only input without lowercase letters is converted, so mixed-case names pass through
    ''' unchanged.
    ''' </summary>
    Private Function PascalConv(DBColumnName As String) As String
        If Regex.Matches(DBColumnName, "[a-z]").Count > 0 Then Return DBColumnName
        Dim Name As String = DBColumnName.ToLower
        ' The match indices come from the original string. They stay valid because each remove and
        ' insert keeps the length until the underscores are dropped, e.g. "btn_ok" becomes
        ' "Btn_Ok" and then "BtnOk".
        For Each Mtx As Match In Regex.Matches(DBColumnName, "^.{1}|_.{1}")
            Name = Name.Remove(Mtx.Index, Mtx.Length)
            Name = Name.Insert(Mtx.Index, Mtx.Value.ToUpper)
        Next
        Return Name.Replace("_", String.Empty)
    End Function

    ''' <summary>
    ''' Goes through a new BaseLocalizator instance rather than the one GetLocalizator returns.
    ''' </summary>
    Public Function Stream(key As String) As IO.Stream
        Return (New BaseLocalizator).GetStream(key)
    End Function

    ''' <summary>
    ''' Tries the localized image first, then the caller's default, then the default icon converted
    ''' to a bitmap.
    ''' </summary>
    Public Function ResImg(key As String, Optional default_img As Drawing.Image = Nothing) As Drawing.Image
        Dim tmp = ResImgOrEmpty(key)
        If tmp IsNot Nothing Then Return tmp
        If default_img IsNot Nothing Then Return default_img

        Return My.Resources.icoDefault.ToBitmap
    End Function

    Public Function ResIco(key As String) As Drawing.Icon
        Try
            ' Dots become underscores before prefixes are stripped. "mnuFile.Open" is tried as
            ' "File_Open", then with "btn", "ico" and "img" in front.
            key = Regex.Replace(key, "\.", "_")
            key = Regex.Replace(key, STR_ResourcePrefix, String.Empty, RegexOptions.IgnoreCase).Trim
            Dim val = BaseLocalizator.GetLocalizator("").GetIco(key)
            If val IsNot Nothing Then Return val
            val = BaseLocalizator.GetLocalizator("").GetIco("btn" & key)
            If val IsNot Nothing Then Return val
            val = BaseLocalizator.GetLocalizator("").GetIco("ico" & key)
            If val IsNot Nothing Then Return val
            val = BaseLocalizator.GetLocalizator("").GetIco("img" & key)
            If val IsNot Nothing Then Return val
        Catch ex As Exception

        End Try
        ' Any exception in the lookups is swallowed and ends here too.
        Return My.Resources.icoDefault
    End Function

    Public Function ResImgOrEmpty(key As String) As Drawing.Image
        Try
            key = Regex.Replace(key, "\.", "_")
            key = Regex.Replace(key, STR_ResourcePrefix, String.Empty, RegexOptions.IgnoreCase).Trim
            Dim val = BaseLocalizator.GetLocalizator("").GetImg(key)
            If val IsNot Nothing Then Return val
            val = BaseLocalizator.GetLocalizator("").GetImg("btn" & key)
            If val IsNot Nothing Then Return val
            ' The "img" form is tried before "ico" here, the reverse of ResIco.
            val = BaseLocalizator.GetLocalizator("").GetImg("img" & key)
            If val IsNot Nothing Then Return val
            val = BaseLocalizator.GetLocalizator("").GetImg("ico" & key)
            If val IsNot Nothing Then Return val
        Catch ex As Exception

        End Try
        ' Unlike ResImg, a miss or an exception gives Nothing.
        Return Nothing
    End Function

    Private Function SplitWord(key As String) As String
        ' Inserts a space at each empty position between a lowercase letter, comma or underscore
        ' and an uppercase letter.
        Return Regex.Replace(key, "(?<=[a-z,_]).{0}(?=[A-Z])", " ")
    End Function
    Public Function GetImageList() As List(Of ResInfo)
        Dim ImgList As New List(Of ResInfo)
        ' Reads the invariant set only, creating it if needed and without falling back to parent
        ' cultures.
        For Each de In My.Resources.ResourceManager.GetResourceSet(System.Globalization.CultureInfo.InvariantCulture, True, False)
            If de Is Nothing Then Continue For
            Dim r As New ResInfo
            If TypeOf de Is DictionaryEntry Then
                Dim tmp = CType(de, DictionaryEntry)
                r.Code = tmp.Key.ToString
                r.Descriptn = ResStr(CStr(tmp.Key))
                ' Icons are converted to bitmaps so every record carries a Bitmap. Category holds
                ' the pixel format name.
                Dim i As Drawing.Icon = TryCast(tmp.Value, Drawing.Icon)
                If i IsNot Nothing Then
                    r.Extention = "ico"
                    r.Size = String.Format("{0}x{1}", i.Width, i.Height)
                    r.Picture = i.ToBitmap

                    r.Category = r.Picture.PixelFormat.ToString

                    ImgList.Add(r)
                    Continue For
                End If

                ' Only icon and bitmap entries are added to the list.
                Dim b As Drawing.Bitmap = TryCast(tmp.Value, Drawing.Bitmap)
                If b IsNot Nothing Then
                    r.Extention = "png"
                    r.Size = String.Format("{0}x{1}", b.Width, b.Height)
                    r.Picture = b
                    r.Category = r.Picture.PixelFormat.ToString

                    ImgList.Add(r)
                    Continue For
                End If
                r.Code = tmp.Key.ToString
                r.Extention = "NA"
            End If
        Next
        Return ImgList
    End Function

    Public Function GetTextList() As String
        ' Returns the raw XML text of the LocText resource.
        Return My.Resources.LocText
    End Function

End Module

Public Class ResInfo
    Property Code As String
    Property Extention As String
    Property Size As String
    Property Descriptn As String
    Property Category As String
    Property Picture As Drawing.Bitmap

    ''' <summary>
    ''' List controls that call ToString show the resource name.
    ''' </summary>
    Public Overrides Function ToString() As String
        Return Code
    End Function
End Class
