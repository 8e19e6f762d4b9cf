<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.btnAdd = New System.Windows.Forms.Button
        Me.lstContents = New System.Windows.Forms.ListBox
        Me.btnList1 = New System.Windows.Forms.Button
        Me.btnList2 = New System.Windows.Forms.Button
        Me.btnItem = New System.Windows.Forms.Button
        Me.btnCount = New System.Windows.Forms.Button
        Me.btnLstClear = New System.Windows.Forms.Button
        Me.btnInsert = New System.Windows.Forms.Button
        Me.txtInsert = New System.Windows.Forms.TextBox
        Me.btnClearAll = New System.Windows.Forms.Button
        Me.txtIndexForInsert = New System.Windows.Forms.TextBox
        Me.lblCount = New System.Windows.Forms.Label
        Me.txtIndexForItem = New System.Windows.Forms.TextBox
        Me.txtIndexOf = New System.Windows.Forms.TextBox
        Me.btnIndexOf = New System.Windows.Forms.Button
        Me.btnRemoveAt = New System.Windows.Forms.Button
        Me.btnRemove = New System.Windows.Forms.Button
        Me.txtIndexForRemoveAt = New System.Windows.Forms.TextBox
        Me.txtRemove = New System.Windows.Forms.TextBox
        Me.lblItem = New System.Windows.Forms.Label
        Me.lblIndexOf = New System.Windows.Forms.Label
        Me.btnSort = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(12, 12)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(12, 52)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "Button2"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(120, 14)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(100, 19)
        Me.TextBox1.TabIndex = 24
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(120, 39)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(100, 19)
        Me.TextBox2.TabIndex = 25
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(120, 64)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(100, 19)
        Me.TextBox3.TabIndex = 26
        '
        'btnAdd
        '
        Me.btnAdd.Location = New System.Drawing.Point(12, 90)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(75, 23)
        Me.btnAdd.TabIndex = 2
        Me.btnAdd.Text = "Add"
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'lstContents
        '
        Me.lstContents.FormattingEnabled = True
        Me.lstContents.ItemHeight = 12
        Me.lstContents.Location = New System.Drawing.Point(120, 90)
        Me.lstContents.Name = "lstContents"
        Me.lstContents.Size = New System.Drawing.Size(89, 76)
        Me.lstContents.TabIndex = 23
        '
        'btnList1
        '
        Me.btnList1.Location = New System.Drawing.Point(12, 118)
        Me.btnList1.Name = "btnList1"
        Me.btnList1.Size = New System.Drawing.Size(75, 23)
        Me.btnList1.TabIndex = 3
        Me.btnList1.Text = "List1"
        Me.btnList1.UseVisualStyleBackColor = True
        '
        'btnList2
        '
        Me.btnList2.Location = New System.Drawing.Point(12, 146)
        Me.btnList2.Name = "btnList2"
        Me.btnList2.Size = New System.Drawing.Size(75, 23)
        Me.btnList2.TabIndex = 4
        Me.btnList2.Text = "List2"
        Me.btnList2.UseVisualStyleBackColor = True
        '
        'btnItem
        '
        Me.btnItem.AccessibleName = ""
        Me.btnItem.Location = New System.Drawing.Point(12, 202)
        Me.btnItem.Name = "btnItem"
        Me.btnItem.Size = New System.Drawing.Size(75, 23)
        Me.btnItem.TabIndex = 7
        Me.btnItem.Text = "Item"
        Me.btnItem.UseVisualStyleBackColor = True
        '
        'btnCount
        '
        Me.btnCount.Location = New System.Drawing.Point(12, 174)
        Me.btnCount.Name = "btnCount"
        Me.btnCount.Size = New System.Drawing.Size(75, 23)
        Me.btnCount.TabIndex = 5
        Me.btnCount.Text = "Count"
        Me.btnCount.UseVisualStyleBackColor = True
        '
        'btnLstClear
        '
        Me.btnLstClear.Location = New System.Drawing.Point(215, 90)
        Me.btnLstClear.Name = "btnLstClear"
        Me.btnLstClear.Size = New System.Drawing.Size(53, 23)
        Me.btnLstClear.TabIndex = 22
        Me.btnLstClear.Text = "Clear"
        Me.btnLstClear.UseVisualStyleBackColor = True
        '
        'btnInsert
        '
        Me.btnInsert.Location = New System.Drawing.Point(12, 258)
        Me.btnInsert.Name = "btnInsert"
        Me.btnInsert.Size = New System.Drawing.Size(75, 23)
        Me.btnInsert.TabIndex = 12
        Me.btnInsert.Text = "Insert"
        Me.btnInsert.UseVisualStyleBackColor = True
        '
        'txtInsert
        '
        Me.txtInsert.Location = New System.Drawing.Point(127, 258)
        Me.txtInsert.Name = "txtInsert"
        Me.txtInsert.Size = New System.Drawing.Size(59, 19)
        Me.txtInsert.TabIndex = 11
        '
        'btnClearAll
        '
        Me.btnClearAll.Location = New System.Drawing.Point(12, 343)
        Me.btnClearAll.Name = "btnClearAll"
        Me.btnClearAll.Size = New System.Drawing.Size(75, 23)
        Me.btnClearAll.TabIndex = 17
        Me.btnClearAll.Text = "ClearAll"
        Me.btnClearAll.UseVisualStyleBackColor = True
        '
        'txtIndexForInsert
        '
        Me.txtIndexForInsert.Location = New System.Drawing.Point(93, 258)
        Me.txtIndexForInsert.Name = "txtIndexForInsert"
        Me.txtIndexForInsert.Size = New System.Drawing.Size(28, 19)
        Me.txtIndexForInsert.TabIndex = 10
        '
        'lblCount
        '
        Me.lblCount.AutoSize = True
        Me.lblCount.Location = New System.Drawing.Point(93, 182)
        Me.lblCount.Name = "lblCount"
        Me.lblCount.Size = New System.Drawing.Size(38, 12)
        Me.lblCount.TabIndex = 19
        Me.lblCount.Text = "Label1"
        '
        'txtIndexForItem
        '
        Me.txtIndexForItem.Location = New System.Drawing.Point(93, 204)
        Me.txtIndexForItem.Name = "txtIndexForItem"
        Me.txtIndexForItem.Size = New System.Drawing.Size(28, 19)
        Me.txtIndexForItem.TabIndex = 6
        '
        'txtIndexOf
        '
        Me.txtIndexOf.Location = New System.Drawing.Point(95, 233)
        Me.txtIndexOf.Name = "txtIndexOf"
        Me.txtIndexOf.Size = New System.Drawing.Size(59, 19)
        Me.txtIndexOf.TabIndex = 8
        '
        'btnIndexOf
        '
        Me.btnIndexOf.Location = New System.Drawing.Point(12, 230)
        Me.btnIndexOf.Name = "btnIndexOf"
        Me.btnIndexOf.Size = New System.Drawing.Size(75, 23)
        Me.btnIndexOf.TabIndex = 9
        Me.btnIndexOf.Text = "IndexOf"
        Me.btnIndexOf.UseVisualStyleBackColor = True
        '
        'btnRemoveAt
        '
        Me.btnRemoveAt.Location = New System.Drawing.Point(12, 286)
        Me.btnRemoveAt.Name = "btnRemoveAt"
        Me.btnRemoveAt.Size = New System.Drawing.Size(75, 23)
        Me.btnRemoveAt.TabIndex = 14
        Me.btnRemoveAt.Text = "RemoveAt"
        Me.btnRemoveAt.UseVisualStyleBackColor = True
        '
        'btnRemove
        '
        Me.btnRemove.Location = New System.Drawing.Point(12, 314)
        Me.btnRemove.Name = "btnRemove"
        Me.btnRemove.Size = New System.Drawing.Size(75, 23)
        Me.btnRemove.TabIndex = 16
        Me.btnRemove.Text = "Remove"
        Me.btnRemove.UseVisualStyleBackColor = True
        '
        'txtIndexForRemoveAt
        '
        Me.txtIndexForRemoveAt.Location = New System.Drawing.Point(93, 290)
        Me.txtIndexForRemoveAt.Name = "txtIndexForRemoveAt"
        Me.txtIndexForRemoveAt.Size = New System.Drawing.Size(28, 19)
        Me.txtIndexForRemoveAt.TabIndex = 13
        '
        'txtRemove
        '
        Me.txtRemove.Location = New System.Drawing.Point(93, 318)
        Me.txtRemove.Name = "txtRemove"
        Me.txtRemove.Size = New System.Drawing.Size(59, 19)
        Me.txtRemove.TabIndex = 15
        '
        'lblItem
        '
        Me.lblItem.AutoSize = True
        Me.lblItem.Location = New System.Drawing.Point(127, 207)
        Me.lblItem.Name = "lblItem"
        Me.lblItem.Size = New System.Drawing.Size(38, 12)
        Me.lblItem.TabIndex = 20
        Me.lblItem.Text = "Label2"
        '
        'lblIndexOf
        '
        Me.lblIndexOf.AutoSize = True
        Me.lblIndexOf.Location = New System.Drawing.Point(160, 236)
        Me.lblIndexOf.Name = "lblIndexOf"
        Me.lblIndexOf.Size = New System.Drawing.Size(38, 12)
        Me.lblIndexOf.TabIndex = 21
        Me.lblIndexOf.Text = "Label3"
        '
        'btnSort
        '
        Me.btnSort.Location = New System.Drawing.Point(12, 372)
        Me.btnSort.Name = "btnSort"
        Me.btnSort.Size = New System.Drawing.Size(75, 23)
        Me.btnSort.TabIndex = 18
        Me.btnSort.Text = "Sort"
        Me.btnSort.UseVisualStyleBackColor = True
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(292, 402)
        Me.Controls.Add(Me.btnSort)
        Me.Controls.Add(Me.lblIndexOf)
        Me.Controls.Add(Me.lblItem)
        Me.Controls.Add(Me.txtRemove)
        Me.Controls.Add(Me.txtIndexForRemoveAt)
        Me.Controls.Add(Me.btnRemove)
        Me.Controls.Add(Me.btnRemoveAt)
        Me.Controls.Add(Me.txtIndexOf)
        Me.Controls.Add(Me.btnIndexOf)
        Me.Controls.Add(Me.txtIndexForItem)
        Me.Controls.Add(Me.lblCount)
        Me.Controls.Add(Me.txtIndexForInsert)
        Me.Controls.Add(Me.btnClearAll)
        Me.Controls.Add(Me.txtInsert)
        Me.Controls.Add(Me.btnInsert)
        Me.Controls.Add(Me.btnLstClear)
        Me.Controls.Add(Me.btnCount)
        Me.Controls.Add(Me.btnItem)
        Me.Controls.Add(Me.btnList2)
        Me.Controls.Add(Me.btnList1)
        Me.Controls.Add(Me.lstContents)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Name = "frmMain"
        Me.Text = "Form1"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents lstContents As System.Windows.Forms.ListBox
    Friend WithEvents btnList1 As System.Windows.Forms.Button
    Friend WithEvents btnList2 As System.Windows.Forms.Button
    Friend WithEvents btnItem As System.Windows.Forms.Button
    Friend WithEvents btnCount As System.Windows.Forms.Button
    Friend WithEvents btnLstClear As System.Windows.Forms.Button
    Friend WithEvents btnInsert As System.Windows.Forms.Button
    Friend WithEvents txtInsert As System.Windows.Forms.TextBox
    Friend WithEvents btnClearAll As System.Windows.Forms.Button
    Friend WithEvents txtIndexForInsert As System.Windows.Forms.TextBox
    Friend WithEvents lblCount As System.Windows.Forms.Label
    Friend WithEvents txtIndexForItem As System.Windows.Forms.TextBox
    Friend WithEvents txtIndexOf As System.Windows.Forms.TextBox
    Friend WithEvents btnIndexOf As System.Windows.Forms.Button
    Friend WithEvents btnRemoveAt As System.Windows.Forms.Button
    Friend WithEvents btnRemove As System.Windows.Forms.Button
    Friend WithEvents txtIndexForRemoveAt As System.Windows.Forms.TextBox
    Friend WithEvents txtRemove As System.Windows.Forms.TextBox
    Friend WithEvents lblItem As System.Windows.Forms.Label
    Friend WithEvents lblIndexOf As System.Windows.Forms.Label
    Friend WithEvents btnSort As System.Windows.Forms.Button
End Class
