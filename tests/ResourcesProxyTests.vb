Imports System.Drawing.Imaging
Imports Xunit

' The localizator and its table are Shared, so no two tests may run at once.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test gets a new instance, so this constructor resets the Shared culture to the empty name
''' first; a test that switched to "ru" cannot change what later tests see.
''' </summary>
Public Class ResourcesProxyTests
    Public Sub New()
        ResourcesProxy.SetCulture("")
    End Sub

    <Fact>
    Public Sub ResStr_FindsTextsByLooserKeys()
        Assert.Equal("Order date", ResStr("OrderDate"))
        Assert.Equal("&Save", ResStr("btnSave"))
        Assert.Equal("&File", ResStr("mnuFile"))
        ' A dotted menu path is expected to give the same text as btnSave, and the upper-case,
        ' underscored ORDER_DATE the same text as OrderDate.
        Assert.Equal("&Save", ResStr("mnuFile.Save"))
        Assert.Equal("Order date", ResStr("ORDER_DATE"))
        Assert.Equal("OK", ResStr("btnOk"))
    End Sub

    <Fact>
    Public Sub ResStr_MissSplitsWordsAndEmptyGivesEmpty()
        ' On a miss, the underscored name comes back as capitalised words, while an empty name
        ' gives an empty string.
        Assert.Equal("Customer Name", ResStr("CUSTOMER_NAME"))
        Assert.Equal(String.Empty, ResStr(""))
    End Sub

    <Fact>
    Public Sub GetResKey_StripsPrefixesAndLabelSuffixes()
        Assert.Equal("Save", GetResKey("btnSave"))
        Assert.Equal("File", GetResKey("mnuFile"))
        Assert.Equal("Name", GetResKey("labName"))
        ' A prefix is stripped only before an upper-case letter, so "labor" and "tableView" stay
        ' whole; a trailing "Label" plus digit is dropped.
        Assert.Equal("labor", GetResKey("labor"))
        Assert.Equal("tableView", GetResKey("tableView"))
        Assert.Equal("Customer", GetResKey("CustomerLabel1"))
    End Sub

    <Fact>
    Public Sub SetCulture_SwitchesTableAfterLookup()
        ' This lookup fills the table before the switch, so the test checks that SetCulture
        ' replaces a table already loaded.
        Assert.Equal("&Save", ResStr("btnSave"))
        ResourcesProxy.SetCulture("ru")
        Assert.Equal("&Сохранить", ResStr("btnSave"))
        ResourcesProxy.SetCulture("")
        Assert.Equal("&Save", ResStr("btnSave"))
    End Sub

    <Fact>
    Public Sub SetCulture_UnknownCultureAfterLookupGivesKeyBack()
        Assert.Equal("&Save", ResStr("btnSave"))
        ResourcesProxy.SetCulture("no-such-culture")
        ' After an unknown culture, the key itself comes back, not the English text.
        Assert.Equal("btnSave", ResStr("btnSave"))
    End Sub

    <Fact>
    Public Sub ResImg_FallsBackToGivenImageThenDefaultIcon()
        Assert.Equal(ImageFormat.Png, ResImg("cmd_Action").RawFormat)
        Dim given As New Drawing.Bitmap(4, 4)
        ' Assert.Same requires the caller's own image object back, not a copy.
        Assert.Same(given, ResImg("NoSuchImage", given))
        Dim fallback = ResImg("NoSuchImage")
        Assert.Equal(New Drawing.Size(16, 16), fallback.Size)
        ' The default is a 16x16 in-memory bitmap, not a PNG.
        Assert.Equal(ImageFormat.MemoryBmp, fallback.RawFormat)
    End Sub

    <Fact>
    Public Sub ResImgOrEmpty_TriesPrefixesAndGivesNothingOnMiss()
        Assert.NotNull(ResImgOrEmpty("txtDocument"))
        Assert.NotNull(ResImgOrEmpty("Cancel"))
        Assert.Null(ResImgOrEmpty("NoSuchImage"))
        ' A Nothing name gives Nothing, not an exception.
        Assert.Null(ResImgOrEmpty(Nothing))
    End Sub

    <Fact>
    Public Sub ResIco_FindsIconsAndFallsBackToDefault()
        Dim ico = ResIco("Approve")
        Assert.Equal(New Drawing.Size(16, 16), ico.Size)
        Assert.NotNull(ResIco("Action"))
        Assert.NotNull(ResIco(Nothing))
    End Sub

    <Fact>
    Public Sub Stream_GivesEmptyStreamNotNothing()
        ' A name that exists still yields a zero-length stream.
        Assert.Equal(0L, ResourcesProxy.Stream("Action").Length)
    End Sub

    <Fact>
    Public Sub GetImageList_ListsEveryBitmapAndIcon()
        Dim list = GetImageList()
        ' 415 is the sum of 159 icons and 256 PNGs, all 16x16.
        Assert.Equal(415, list.Count)
        Assert.Equal(159, list.FindAll(Function(r) r.Extention = "ico").Count)
        Assert.Equal(256, list.FindAll(Function(r) r.Extention = "png").Count)
        Assert.All(list, Sub(r) Assert.Equal("16x16", r.Size))
        Assert.Equal("&Save", list.Find(Function(r) r.Code = "btnSave").Descriptn)
        ' A new AppDomain has loaded no resource yet, as at a program's start.
        AppDomain.CreateDomain("NothingLoaded", Nothing, AppDomain.CurrentDomain.SetupInformation).DoCallBack(AddressOf ListImages)
    End Sub

    ''' <summary>
    ''' DoCallBack runs this in the fresh domain; being Shared, it needs no test instance carried
    ''' across.
    ''' </summary>
    Private Shared Sub ListImages()
        Assert.Equal(415, GetImageList().Count)
    End Sub

    <Fact>
    Public Sub GetTextList_ParsesAsTheRows()
        Dim rows = XDocument.Parse(GetTextList()).Descendants("row").ToList()
        Assert.Equal(4, rows.Count)
        ' The @key and @lookup attribute axes read each row's attributes.
        Assert.Contains(rows, Function(r) r.@key = "OrderDate" AndAlso r.@lookup = "Order date")
    End Sub

    <Fact>
    Public Sub BaseLocalizator_UsedDirectly()
        Dim loc As New BaseLocalizator
        Assert.Equal("btnSave", loc.GetStr("btnSave"))
        Assert.Equal(ImageFormat.Png, loc.GetImg("txtAction").RawFormat)
        Assert.Equal(ImageFormat.MemoryBmp, loc.GetImg("NoSuchImage").RawFormat)
        Assert.Equal(ImageFormat.Png, loc.GetImgOrEmpty("cmnAction").RawFormat)
        ' GetImgOrEmpty is expected to find "cmnAction" but not "txtAction", although GetImg finds
        ' "txtAction".
        Assert.Null(loc.GetImgOrEmpty("txtAction"))
        Assert.NotNull(loc.GetIco("Action"))
        Assert.Equal(0L, loc.GetStream("Approve").Length)
    End Sub

    <Fact>
    Public Sub XMLLocalizator_UsedDirectly()
        Dim loc As New XMLLocalizator
        ' The XML localizator trims spaces but strips no prefix, so "btnSave" gives an empty
        ' string.
        Assert.Equal("&Save", loc.GetStr(" Save "))
        Assert.Equal(String.Empty, loc.GetStr("btnSave"))
        Assert.Null(loc.GetIco("Action"))
        Assert.Equal(ImageFormat.MemoryBmp, loc.GetImg("Approve").RawFormat)
        Assert.Null(loc.GetImgOrEmpty("NoSuchImage"))
        Assert.Equal(0L, loc.GetStream("NoSuchStream").Length)
        ' Assert.Throws passes only for exactly Exception, not for a derived type.
        Assert.Throws(Of Exception)(Function() loc.GetStream("Action"))
    End Sub
End Class
