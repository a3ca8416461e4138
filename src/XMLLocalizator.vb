' Loads localized text from the XML held in the LocText resource, building a key-to-lookup table
' from its "row" elements. The table and the culture it was read for live in shared fields, so
' every instance reads the same cached table. A table is reloaded whenever the requested culture
' differs from the cached one. The requested culture is the instance's selected culture if one is
' set, and otherwise the application UI culture. Images, icons and streams are read straight from
' the resource manager by key.
Imports System.Globalization
Imports System.Xml.Linq
Imports System.Collections.Generic

Public Class XMLLocalizator
    Inherits BaseLocalizator
    ''' <summary>
    ''' Name of the resource that holds the XML text.
    ''' </summary>
    Private Const LocText As String = "LocText"
    Private Const XML_Row As String = "row"
    Private Const XML_Key As String = "key"
    Private Const XML_Lookup As String = "lookup"

    ''' <summary>
    ''' A culture name passed to CultureInfo; when empty, the application UI culture is used.
    ''' </summary>
    Public _selectedCulture As String = String.Empty
    Private Shared _Dic As Dictionary(Of String, String) = Nothing
    ''' <summary>
    ''' Holds either a selected culture name or a UI culture EnglishName. After a table for "de-DE"
    ''' is loaded, the default path compares it with a name like "German (Germany)" and reloads.
    ''' </summary>
    Private Shared _currentCulture As String = String.Empty
    Friend Overridable ReadOnly Property Dic As Dictionary(Of String, String)
        Get
            ' A selected culture's table is read while nothing, or another culture's table, is
            ' cached. It is then stored as the shared table for every instance.
            If Not String.IsNullOrEmpty(_selectedCulture) Then
                'Get non default culture dictionary
                If _Dic Is Nothing OrElse _currentCulture <> _selectedCulture Then
                    Try
                        Dim ci As New CultureInfo(_selectedCulture)
                        ' The ResourceManager falls back through parent cultures when the
                        ' requested one has no LocText.
                        Dim xmlRes As XDocument = XDocument.Parse(My.Resources.ResourceManager.GetString(LocText, ci))
                        _Dic = XDoc2Dic(xmlRes)
                        _currentCulture = _selectedCulture
                        Return _Dic
                    Catch ex As Exception
                        ' The original exception is replaced, so only this message reaches the
                        ' caller.
                        Throw (New Exception("Can not read localization file " & LocText))
                    End Try
                Else
                    Return _Dic
                End If
            End If
            If (_Dic Is Nothing) OrElse (My.Application.UICulture.EnglishName <> _currentCulture) Then
                Try
                    ' Reads LocText without an explicit culture.
                    Dim xmlRes As XDocument = XDocument.Parse(My.Resources.LocText)
                    _Dic = XDoc2Dic(xmlRes)
                    _currentCulture = My.Application.UICulture.EnglishName
                Catch ex As Exception
                    Throw (New Exception("Can not read localization file " & LocText))
                End Try

            End If
            Return _Dic
        End Get
    End Property
    ''' <summary>
    ''' Keys and values are trimmed, and the first row wins on a duplicate key. A row lacking either
    ''' attribute throws, which the callers report as the read error; the cached table and its
    ''' culture then stay as they were.
    ''' </summary>
    Private Function XDoc2Dic(xmlRes As XDocument) As Dictionary(Of String, String)
        Dim dic As New Dictionary(Of String, String)
        Dim keyStr As String
        For Each pXML As XElement In xmlRes.Descendants(XML_Row)
            keyStr = pXML.@key.Trim()
            If dic.ContainsKey(keyStr) Then Continue For
            dic.Add(keyStr, pXML.@lookup.Trim())
        Next
        Return dic
    End Function
    Public Overrides Function GetIco(key As String) As Drawing.Icon
        ' A resource that exists but is not an icon yields Nothing.
        Dim o = My.Resources.ResourceManager.GetObject(key)
        If o IsNot Nothing Then
            If TypeOf o Is Drawing.Icon Then Return CType(o, Drawing.Icon)
        End If
        Return Nothing
    End Function

    Public Overrides Function GetImg(key As String) As Drawing.Image
        Dim o = My.Resources.ResourceManager.GetObject(key)
        If TypeOf o Is Drawing.Bitmap Then
            Return o
        ElseIf TypeOf o Is Drawing.Icon Then
            ' Icons are converted into a new bitmap on each call.
            Return CType(o, Drawing.Icon).ToBitmap()
        End If
        Return Nothing
    End Function

    Public Overrides Function GetImgOrEmpty(key As String) As Drawing.Image
        Return GetImg(key)
    End Function

    Public Overrides Function GetStr(key As String) As String
        ' A missing key gives an empty string, which ResStr treats as a miss. A null key throws on
        ' Trim.
        If Dic.ContainsKey(key.Trim()) Then Return Dic(key.Trim())
        Return String.Empty
    End Function

    Public Overrides Function GetStream(key As String) As IO.Stream
        Try
            ' The ResourceManager gives Nothing when the name is absent and throws when the
            ' resource is not a stream.
            Dim stream As IO.UnmanagedMemoryStream = My.Resources.ResourceManager.GetStream(key)
            If stream IsNot Nothing Then Return stream
        Catch ex As Exception
            Throw (New Exception("Resources :" & key & " found"))
        End Try
        ' A missing stream becomes an empty stream, so callers never get Nothing.
        Return New IO.MemoryStream()
    End Function
End Class
