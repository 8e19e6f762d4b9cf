''' <summary>
''' Drives a test form that puts an ArrayList of strings through its basic operations, plus two
''' buttons that build a clsHuman and show its properties in text boxes. The list field is created
''' once in the Load handler, and every list button works on that one shared instance. Buttons that
''' take a position parse it from a text box and show a message instead of touching the ArrayList
''' when it falls outside 0 to Count - 1. The List buttons copy the collection into lstContents,
''' which only btnLstClear empties.
''' </summary>
Public Class frmMain

    Private mcolMine As ArrayList

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Dim My As New clsHuman

        My.pstrName = "aaaa"

        Me.TextBox1.Text = My.pstrName

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        Dim My As New clsHuman("鈴木花子", #1/1/1980#, 10000000)

        With My
            Me.TextBox1.Text = .pstrName
            Me.TextBox2.Text = .pdteBirth.ToString
            Me.TextBox3.Text = .plngIncome.ToString
        End With

    End Sub

    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Created here rather than where the field is declared, so every list handler depends on
        ' the form having loaded first.
        mcolMine = New ArrayList

    End Sub

    '追加
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click

        ' Appends the same four strings on each click, so two clicks give eight items with every
        ' value present twice.
        With mcolMine
            .Add("ABC0")
            .Add("ABC1")
            .Add("ABC2")
            .Add("ABC3")
        End With


    End Sub

    'List2
    Private Sub btnList2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnList2.Click

        Dim ob As Object

        ' Adds to lstContents without clearing it, so each click repeats the whole collection
        ' below the earlier rows.
        For Each ob In mcolMine
            Me.lstContents.Items.Add(ob)
        Next

    End Sub

    'List1
    Private Sub btnList1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnList1.Click

        Dim i As Integer

        With mcolMine
            ' Gives the same rows as btnList2's For Each, reading by position instead.
            For i = 0 To .Count - 1
                Me.lstContents.Items.Add(.Item(i))
            Next
        End With

    End Sub

    'コレクションの数
    Private Sub btnCount_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCount.Click

        Me.lblCount.Text = mcolMine.Count.ToString

    End Sub

    Private Sub btnItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnItem.Click

        Dim ind As Integer

        ' Empty or non-numeric text counts as -1, so it is rejected with indexes below 0 and
        ' above the last position.
        If Not Integer.TryParse(Me.txtIndexForItem.Text, ind) Then ind = -1

        With mcolMine
            If ind < 0 OrElse ind > .Count - 1 Then
                MessageBox.Show("インデックスが範囲外です")
            Else
                Me.lblItem.Text = .Item(ind).ToString
            End If
        End With

    End Sub

    Private Sub btnInsert_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInsert.Click

        Dim ind As Integer
        Dim txt As String

        If Not Integer.TryParse(Me.txtIndexForInsert.Text, ind) Then ind = -1
        txt = Me.txtInsert.Text

        With mcolMine
            ' Only positions of existing items are accepted, so inserting at the end or into an
            ' empty list is refused; with four items, index 2 puts txt third and shifts the old
            ' "ABC2" to index 3.
            If ind < 0 OrElse ind > .Count - 1 Then
                MessageBox.Show("インデックスが範囲外です")
            Else
                .Insert(ind, txt)
            End If
        End With
    End Sub

    Private Sub btnClearAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearAll.Click

        mcolMine.Clear()

    End Sub

    Private Sub btnIndexOf_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIndexOf.Click

        Dim ind As Integer
        Dim txt As String

        txt = Me.txtIndexOf.Text

        With mcolMine
            If .Contains(txt) Then
                ' IndexOf returns the first match, so after two Add clicks "ABC1" reports 1, never
                ' 5.
                ind = mcolMine.IndexOf(Me.txtIndexOf.Text)
                Me.lblIndexOf.Text = ind.ToString
            Else
                MessageBox.Show("この要素は存在しません")
            End If
        End With


    End Sub

    Private Sub btnRemoveAt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemoveAt.Click

        Dim ind As Integer

        If Not Integer.TryParse(Me.txtIndexForRemoveAt.Text, ind) Then ind = -1

        With mcolMine
            If ind < 0 OrElse ind > .Count - 1 Then
                MessageBox.Show("インデックスが範囲外です")
            Else
                ' Later items move down one place, so their indexes drop by one.
                .RemoveAt(ind)
            End If
        End With


    End Sub

    Private Sub btnRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemove.Click

        Dim txt As String

        txt = Me.txtRemove.Text

        With mcolMine
            If .Contains(txt) Then
                ' Remove deletes only the first occurrence; duplicates from repeated Add stay.
                mcolMine.Remove(txt)
            Else
                MessageBox.Show("この要素は存在しません")
            End If
        End With

    End Sub

    Private Sub btnSort_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSort.Click

        ' Sorts in place with the default comparer, which can order the items because they are all
        ' strings; earlier indexes no longer point at the same values.
        mcolMine.Sort()

    End Sub

    Private Sub btnLstClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLstClear.Click

        ' Clears only the displayed rows; mcolMine keeps its items, unlike btnClearAll.
        lstContents.Items.Clear()

    End Sub


End Class
