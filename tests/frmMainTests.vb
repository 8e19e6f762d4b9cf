<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Drives a shown frmMain through its own controls, as a user would.
Public Class frmMainTests
    Implements IDisposable

    ''' <summary>
    ''' Each test gets its own form, so every test starts from an empty collection; tests run one at
    ''' a time, which MessageOf relies on because it closes every open form other than this one.
    ''' </summary>
    Private ReadOnly mfrm As New frmMain

    Public Sub New()
        ' Showing the form makes it visible, and PerformClick raises Click only on a button that
        ' can be selected.
        mfrm.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Closing the form after each test keeps it from being found by a later test's MessageOf.
        mfrm.Close()
    End Sub

    ''' <summary>
    ''' Looks the button up among the form's top-level controls; an unknown name yields Nothing and
    ''' the click throws.
    ''' </summary>
    Private Sub Click(ByVal strName As String, Optional ByVal intTimes As Integer = 1)
        For i As Integer = 1 To intTimes
            CType(mfrm.Controls(strName), Button).PerformClick()
        Next
    End Sub

    Private Function Contents() As String
        ' Joins the list box items with commas, so an empty list box gives "".
        Return String.Join(",", CType(mfrm.Controls("lstContents"), ListBox).Items.Cast(Of Object))
    End Function

    ' The collection as List1 shows it in a cleared list box.
    Private Function Listed() As String
        ' List1 appends to whatever is already listed, so the box is cleared first and the result
        ' shows only the collection.
        Click("btnLstClear")
        Click("btnList1")
        Return Contents()
    End Function

    ' Types strText into the box strBox, clicks strButton and returns the text of the message box
    ' it opened (closed by a timer), or Nothing when none opened.
    Private Function MessageOf(ByVal strBox As String, ByVal strText As String, ByVal strButton As String) As String
        Dim strSeen As String = Nothing
        ' Ticks arrive through the message loop, so a window the click opens and that keeps
        ' pumping messages is read and closed while Click is still running; if none opens, the
        ' timer is disposed before any tick and strSeen stays Nothing.
        Dim tmr As New Timer With {.Interval = 100}
        AddHandler tmr.Tick, Sub()
                                 ' The open forms are copied first because closing one changes
                                 ' Application.OpenForms during the loop.
                                 For Each frm As Form In Application.OpenForms.Cast(Of Form).ToList()
                                     If frm IsNot mfrm Then
                                         strSeen = CStr(frm.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(frm))
                                         frm.Close()
                                     End If
                                 Next
                             End Sub
        mfrm.Controls(strBox).Text = strText
        tmr.Start()
        Click(strButton)
        ' Disposing the timer stops it, so it cannot close forms opened later.
        tmr.Dispose()
        Return strSeen
    End Function

    <Fact>
    Public Sub StartOpensFrmMainWithAllItsControls()
        ' The program's entry point belongs to frmMain, so starting the application opens this
        ' form.
        Assert.Equal(GetType(frmMain), GetType(frmMain).Assembly.EntryPoint.DeclaringType)
        Assert.True(mfrm.Visible)
        ' Counts only top-level controls; adding or removing one changes this number.
        Assert.Equal(27, mfrm.Controls.Count)
    End Sub

    <Fact>
    Public Sub Button1NamesANewHuman()
        Click("Button1")
        Assert.Equal("aaaa", mfrm.Controls("TextBox1").Text)
    End Sub

    <Fact>
    Public Sub Button2ShowsNameBirthAndIncome()
        Click("Button2")
        Assert.Equal("鈴木花子", mfrm.Controls("TextBox1").Text)
        ' The expected text comes from the same date's ToString, so it follows the current
        ' culture's format.
        Assert.Equal(#1/1/1980#.ToString, mfrm.Controls("TextBox2").Text)
        Assert.Equal("10000000", mfrm.Controls("TextBox3").Text)
    End Sub

    <Fact>
    Public Sub AddAppendsTheFourStringsOnEachClick()
        Click("btnAdd", 2)
        ' Each click appends the four strings again rather than replacing them.
        Assert.Equal("ABC0,ABC1,ABC2,ABC3,ABC0,ABC1,ABC2,ABC3", Listed())
    End Sub

    <Fact>
    Public Sub List1AppendsTheItemsByIndex()
        Click("btnAdd")
        Click("btnList1")
        Assert.Equal("ABC0,ABC1,ABC2,ABC3", Contents())
    End Sub

    <Fact>
    Public Sub List2AppendsTheItemsWithForEach()
        Click("btnAdd")
        Click("btnList2")
        Click("btnList2")
        ' List2 also appends without clearing, so two clicks list the four items twice.
        Assert.Equal("ABC0,ABC1,ABC2,ABC3,ABC0,ABC1,ABC2,ABC3", Contents())
    End Sub

    <Fact>
    Public Sub LstClearEmptiesTheListBoxButNotTheCollection()
        Click("btnAdd")
        Click("btnList1")
        Click("btnLstClear")
        Assert.Equal("", Contents())
        Click("btnCount")
        Assert.Equal("4", mfrm.Controls("lblCount").Text)
    End Sub

    <Fact>
    Public Sub CountShowsTheNumberOfItems()
        Click("btnAdd", 2)
        Click("btnCount")
        Assert.Equal("8", mfrm.Controls("lblCount").Text)
    End Sub

    <Fact>
    Public Sub ItemShowsTheItemAtAnIndex()
        Click("btnAdd")
        ' Nothing here means no message box was shown.
        Assert.Null(MessageOf("txtIndexForItem", "3", "btnItem"))
        Assert.Equal("ABC3", mfrm.Controls("lblItem").Text)
    End Sub

    <Fact>
    Public Sub IndexOfShowsTheFirstIndex()
        Click("btnAdd", 2)
        Assert.Null(MessageOf("txtIndexOf", "ABC1", "btnIndexOf"))
        ' With the strings added twice, ABC1 sits at 1 and 5; the first index, 1, is shown.
        Assert.Equal("1", mfrm.Controls("lblIndexOf").Text)
    End Sub

    <Fact>
    Public Sub InsertPutsTheTextAtTheIndex()
        Click("btnAdd")
        mfrm.Controls("txtInsert").Text = "NEW"
        Assert.Null(MessageOf("txtIndexForInsert", "3", "btnInsert"))
        ' Inserting at 3 moves ABC3 to index 4.
        Assert.Equal("ABC0,ABC1,ABC2,NEW,ABC3", Listed())
    End Sub

    <Fact>
    Public Sub RemoveAtTakesOutTheItemAtTheIndex()
        Click("btnAdd")
        Assert.Null(MessageOf("txtIndexForRemoveAt", "3", "btnRemoveAt"))
        Assert.Equal("ABC0,ABC1,ABC2", Listed())
    End Sub

    <Fact>
    Public Sub RemoveTakesOutTheFirstEntryOnly()
        Click("btnAdd", 2)
        Assert.Null(MessageOf("txtRemove", "ABC1", "btnRemove"))
        ' Only the ABC1 at index 1 goes; the one at index 5 stays.
        Assert.Equal("ABC0,ABC2,ABC3,ABC0,ABC1,ABC2,ABC3", Listed())
    End Sub

    <Fact>
    Public Sub ClearAllEmptiesTheCollection()
        Click("btnAdd")
        Click("btnClearAll")
        Click("btnCount")
        Assert.Equal("0", mfrm.Controls("lblCount").Text)
    End Sub

    <Fact>
    Public Sub SortPutsTheCollectionInStringOrder()
        Click("btnAdd", 2)
        Click("btnSort")
        Assert.Equal("ABC0,ABC0,ABC1,ABC1,ABC2,ABC2,ABC3,ABC3", Listed())
    End Sub

    <Fact>
    Public Sub AnIndexOutOfRangeOrNotANumberIsRejected()
        Const OUT_OF_RANGE As String = "インデックスが範囲外です"
        Click("btnAdd")
        mfrm.Controls("txtInsert").Text = "NEW"
        ' "4" equals the count, one past the last index; "-1" is below zero; "" is not a number.
        For Each strIndex As String In {"4", "-1", ""}
            Assert.Equal(OUT_OF_RANGE, MessageOf("txtIndexForItem", strIndex, "btnItem"))
            Assert.Equal(OUT_OF_RANGE, MessageOf("txtIndexForInsert", strIndex, "btnInsert"))
            Assert.Equal(OUT_OF_RANGE, MessageOf("txtIndexForRemoveAt", strIndex, "btnRemoveAt"))
        Next
        ' None of the rejected clicks changed the collection.
        Assert.Equal("ABC0,ABC1,ABC2,ABC3", Listed())
    End Sub

    <Fact>
    Public Sub ATextNotInTheCollectionIsRejected()
        Const NOT_FOUND As String = "この要素は存在しません"
        Click("btnAdd")
        Assert.Equal(NOT_FOUND, MessageOf("txtIndexOf", "XYZ", "btnIndexOf"))
        Assert.Equal(NOT_FOUND, MessageOf("txtRemove", "XYZ", "btnRemove"))
        Assert.Equal("ABC0,ABC1,ABC2,ABC3", Listed())
    End Sub

End Class
