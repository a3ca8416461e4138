''' <summary>
''' Resolves icons, images, strings and streams by key, and keeps one shared ILocalizator that
''' GetLocalizator builds lazily and InvalidateCached drops so the next call rebuilds it. Image and
''' icon lookups turn dots in the key into underscores, then probe the project resource manager
''' under the bare key and under "img" and "btn" prefixes, returning the first hit of the right
''' type. Errors during lookup are swallowed: GetIco and GetImg fall back to the icoDefault
''' resource, while GetImgOrEmpty returns Nothing. The string and stream members return the key
''' itself and an empty stream, leaving real content to overriding classes.
''' </summary>
Public Class BaseLocalizator
    Implements ILocalizator

    ''' <summary>
    ''' GetImg strips matches of this pattern before its second round of lookups. The "_" branch
    ''' deletes every underscore, while the ^-anchored branches strip only one leading prefix. "mnu"
    ''' is tried before "mn", so "mnuFile" becomes "File", not "uFile". "tab(?!le)" turns "tabOpen"
    ''' into "Open" but leaves "tableView" intact.
    ''' </summary>
    Const STR_ResourcePrefix = "_|^btn|^cmn|^txt|^bts|^lb|^mnu|^mn|^tab(?!le)|^nav"
    ''' <summary>
    ''' Shared cache returned by GetLocalizator. Nothing means it has not been built yet or was
    ''' invalidated.
    ''' </summary>
    Private Shared _localizator As ILocalizator = Nothing

    ''' <summary>
    ''' Удаляет кэшируемый объект локализатора для перезагрузки
    ''' </summary>
    Public Shared Sub InvalidateCached()
        ' The next GetLocalizator call builds a new instance, so this is how a different
        ' CultureCode can take effect.
        _localizator = Nothing
    End Sub

    ''' <summary>
    ''' Получает объект локализатора для работы с ресурсами
    ''' </summary>
    Public Shared Function GetLocalizator(Optional ByVal CultureCode As String = "") As ILocalizator
        'Инициализируем локализатор базовым, что-бы при возникновении ошибок не возвращать пустую функцию
        If _localizator Is Nothing Then
            ' CultureCode only matters when the cache is empty. Once the instance is built, later
            ' calls return the same object whatever code they pass.
            If String.IsNullOrEmpty(CultureCode) Then
                _localizator = New XMLLocalizator
            Else
                ' If creating the instance or assigning the culture throws, the catch still stores
                ' a default XMLLocalizator, so this path does not leave the cache empty.
                Try
                    Dim _nloc As New XMLLocalizator
                    _nloc._selectedCulture = CultureCode
                    _localizator = _nloc
                Catch ex As Exception
                    _localizator = New XMLLocalizator
                End Try
            End If
        End If

        Return _localizator
    End Function

    ''' <summary>
    ''' Получает иконку по ключевому названию
    ''' </summary>
    ''' <param name="key">Ключевое название</param>
    Public Overridable Function GetIco(ByVal key As String) As System.Drawing.Icon Implements ILocalizator.GetIco
        ' Dots become underscores, so "main.save" is looked up as "main_save". This line runs
        ' outside the Try, so a null key raises an exception to the caller instead of yielding the
        ' default icon.
        key = System.Text.RegularExpressions.Regex.Replace(key, "\.", "_")
        Try
            Dim iRetValue = My.Resources.ResourceManager.GetObject(key.Trim)
            If Not iRetValue Is Nothing Then
                ' Only an Icon counts as a hit. An Image stored under the same name is skipped,
                ' and the next candidate name is tried.
                If TypeOf iRetValue Is System.Drawing.Icon Then
                    Return CType(iRetValue, System.Drawing.Icon)
                End If
            End If

            iRetValue = My.Resources.ResourceManager.GetObject("img" & key.Trim)
            If Not iRetValue Is Nothing Then
                If TypeOf iRetValue Is System.Drawing.Icon Then
                    Return CType(iRetValue, System.Drawing.Icon)
                End If
            End If

            ' This is the last candidate. Any exception from the resource lookups above is
            ' swallowed, and the default icon below is returned.
            iRetValue = My.Resources.ResourceManager.GetObject("btn" & key.Trim)
            If Not iRetValue Is Nothing Then
                If TypeOf iRetValue Is System.Drawing.Icon Then
                    Return CType(iRetValue, System.Drawing.Icon)
                End If
            End If
        Catch ex As Exception
        End Try

        Return My.Resources.icoDefault
    End Function

    ''' <summary>
    ''' Получает картинку по ключевому названию
    ''' </summary>
    ''' <param name="key">Ключевое название</param>
    Public Overridable Function GetImg(ByVal key As String) As System.Drawing.Image Implements ILocalizator.GetImg
        key = System.Text.RegularExpressions.Regex.Replace(key, "\.", "_")
        Try
            ' Unlike GetIco, both Icon and Image resources are accepted. Icons are converted with
            ' ToBitmap, which gives a new bitmap on each call.
            Dim iRetValue = My.Resources.ResourceManager.GetObject(key.Trim)
            If Not iRetValue Is Nothing Then
                If TypeOf iRetValue Is System.Drawing.Icon Then
                    Return CType(iRetValue, System.Drawing.Icon).ToBitmap
                End If
                If TypeOf iRetValue Is System.Drawing.Image Then
                    Return CType(iRetValue, System.Drawing.Image)
                End If
            End If

            iRetValue = My.Resources.ResourceManager.GetObject("img" & key.Trim)
            If Not iRetValue Is Nothing Then
                If TypeOf iRetValue Is System.Drawing.Icon Then
                    Return CType(iRetValue, System.Drawing.Icon).ToBitmap
                End If
                If TypeOf iRetValue Is System.Drawing.Image Then
                    Return CType(iRetValue, System.Drawing.Image)
                End If
            End If

            ' Second round: the key is stripped by STR_ResourcePrefix. For example, "btn_Save"
            ' loses "btn" at the start and then its underscore, leaving "Save". Underscores that
            ' came from dots vanish too, so "main.save" becomes "mainsave".
            key = System.Text.RegularExpressions.Regex.Replace(key, STR_ResourcePrefix, String.Empty).Trim
            iRetValue = My.Resources.ResourceManager.GetObject(key)
            If Not iRetValue Is Nothing Then
                If TypeOf iRetValue Is System.Drawing.Icon Then
                    Return CType(iRetValue, System.Drawing.Icon).ToBitmap
                End If
                If TypeOf iRetValue Is System.Drawing.Image Then
                    Return CType(iRetValue, System.Drawing.Image)
                End If
            End If

            iRetValue = My.Resources.ResourceManager.GetObject("img" & key)
            If Not iRetValue Is Nothing Then
                If TypeOf iRetValue Is System.Drawing.Icon Then
                    Return CType(iRetValue, System.Drawing.Icon).ToBitmap
                End If
                If TypeOf iRetValue Is System.Drawing.Image Then
                    Return CType(iRetValue, System.Drawing.Image)
                End If
            End If

            ' This uses the stripped key, so "btn_Save" ends up probing "btnSave".
            iRetValue = My.Resources.ResourceManager.GetObject("btn" & key.Trim)
            If Not iRetValue Is Nothing Then
                If TypeOf iRetValue Is System.Drawing.Icon Then
                    Return CType(iRetValue, System.Drawing.Icon).ToBitmap
                End If
                If TypeOf iRetValue Is System.Drawing.Image Then
                    Return CType(iRetValue, System.Drawing.Image)
                End If
            End If

        Catch ex As Exception
        End Try

        ' Every miss yields a bitmap of icoDefault rather than Nothing.
        Return My.Resources.icoDefault.ToBitmap
    End Function


    Public Overridable Function GetImgOrEmpty(ByVal key As String) As System.Drawing.Image Implements ILocalizator.GetImgOrEmpty
        key = System.Text.RegularExpressions.Regex.Replace(key, "\.", "_")
        ' Unlike STR_ResourcePrefix, this removes "cmn" anywhere in the key: "cmnOpen" becomes
        ' "Open" and "OpencmnFile" becomes "OpenFile". No other prefixes or underscores are
        ' stripped here.
        key = System.Text.RegularExpressions.Regex.Replace(key, "cmn", String.Empty)
        Try
            Dim iRetValue = My.Resources.ResourceManager.GetObject(key.Trim)
            If Not iRetValue Is Nothing Then
                If TypeOf iRetValue Is System.Drawing.Icon Then
                    Return CType(iRetValue, System.Drawing.Icon).ToBitmap
                End If
                If TypeOf iRetValue Is System.Drawing.Image Then
                    Return CType(iRetValue, System.Drawing.Image)
                End If
            End If

            iRetValue = My.Resources.ResourceManager.GetObject("img" & key.Trim)
            If Not iRetValue Is Nothing Then
                If TypeOf iRetValue Is System.Drawing.Icon Then
                    Return CType(iRetValue, System.Drawing.Icon).ToBitmap
                End If
                If TypeOf iRetValue Is System.Drawing.Image Then
                    Return CType(iRetValue, System.Drawing.Image)
                End If
            End If

            iRetValue = My.Resources.ResourceManager.GetObject("btn" & key.Trim)
            If Not iRetValue Is Nothing Then
                If TypeOf iRetValue Is System.Drawing.Icon Then
                    Return CType(iRetValue, System.Drawing.Icon).ToBitmap
                End If
                If TypeOf iRetValue Is System.Drawing.Image Then
                    Return CType(iRetValue, System.Drawing.Image)
                End If
            End If
        Catch ex As Exception
        End Try
        ' Callers must handle Nothing, which comes back on a miss or a swallowed exception, unlike
        ' GetImg.
        Return Nothing
    End Function

    ''' <summary>
    ''' Получает строку по ключевому названию
    ''' </summary>
    ''' <param name="key">Ключевое название</param>
    Public Overridable Function GetStr(ByVal key As String) As String Implements ILocalizator.GetStr
        ' The base behaviour returns the key unchanged, so callers display the key text itself
        ' unless a subclass overrides this.
        Return key
    End Function

    ''' <summary>
    ''' Получает поток по ключевому названию
    ''' </summary>
    ''' <param name="key">Ключевое название</param>
    Public Overridable Function GetStream(ByVal key As String) As IO.Stream Implements ILocalizator.GetStream
        ' A new empty stream of length zero is made on each call, and the caller owns it.
        Return New IO.MemoryStream
    End Function

End Class
