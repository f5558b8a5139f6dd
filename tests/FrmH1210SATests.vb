''' <summary>
''' xUnit tests that build the H1210SA form and check its layout and the checks its NnsTextBox
''' fields make when focus leaves them. Find looks controls up by name anywhere under a parent and
''' fails unless exactly one of the expected type exists. EnterAndLeave types a value, moves focus
''' to the next control and, through a timer, closes any other open form and returns its string
''' fields as the message. A message with focus kept on the field means the value was rejected, and
''' Nothing with focus moved on means it was accepted, possibly reformatted.
''' </summary>
Public Class FrmH1210SATests

    Private Shared Function Find(Of T As Control)(parent As Control, name As String) As T
        Dim found = parent.Controls.Find(name, True)
        Assert.Single(found)
        Return Assert.IsAssignableFrom(Of T)(found(0))
    End Function

    ' 欄に入力して次の欄へ移る。出たメッセージボックスは閉じ、その文字列を返す (出なければ Nothing)
    Private Shared Function EnterAndLeave(frm As Form, field As NnsTextBox.NnsTextBox, text As String) As String
        Dim shown As String = Nothing
        Using closer As New Timer With {.Interval = 100}
            AddHandler closer.Tick,
                Sub()
                    ' ToArray takes a snapshot first because closing a form changes
                    ' Application.OpenForms during the loop.
                    For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(f) f IsNot frm).ToArray()
                        ' If several forms are open, each one overwrites shown, so only the last
                        ' one's text is returned.
                        shown = String.Join(vbLf, box.GetType().GetFields(Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).
                                            Where(Function(f) f.FieldType Is GetType(String)).Select(Function(f) CStr(f.GetValue(box))))
                        box.Close()
                    Next
                End Sub
            closer.Start()
            field.Focus()
            field.Text = text
            ' Moving focus on raises Validating on the field, and a cancelled Validating keeps
            ' focus there.
            frm.SelectNextControl(field, True, True, True, True)
            ' DoEvents lets the pending focus and timer messages run before the result is read.
            Application.DoEvents()
        End Using
        Return shown
    End Function

    <Fact>
    Public Sub 画面はキー枠とパネルと六つのタブを持つ()
        Using frm As New H1210SA.FrmH1210SA()
            Dim key = Find(Of GroupBox)(frm, "FrmKey")
            Find(Of NnsTextBox.NnsTextBox)(key, "txt店舗")
            Find(Of NnsTextBox.NnsTextBox)(key, "txt商品")
            Find(Of cntHaedPanel.cntHeadPanel)(frm, "CntHP")
            Find(Of cntFkeyPanel.cntFkeyPanel)(frm, "CntFP")

            Dim tab = Find(Of TabControl)(frm, "Tab商品")
            Assert.Equal({"メイン", "価格設定", "発注", "セット物", "その他", "顧客売価"},
                         tab.TabPages.Cast(Of TabPage).Select(Function(p) p.Text).ToArray())
            Find(Of NnsTextBox.NnsTextBox)(tab.TabPages(0), "txt部門")
            Find(Of NnsTextBox.NnsTextBox)(tab.TabPages(1), "txt税抜原価3_1")
            Find(Of NnsTextBox.NnsTextBox)(tab.TabPages(2), "txt前回発注日")
            Dim multiRow = Find(Of GrapeCity.Win.MultiRow.GcMultiRow)(tab.TabPages(3), "Mrsセット物一覧")
            Assert.IsType(Of H1210SA.Template1)(multiRow.Template)
            Find(Of NnsTextBox.NnsTextBox)(tab.TabPages(4), "txt商品名その他")
            Find(Of NnsTextBox.NnsTextBox)(tab.TabPages(5), "txt顧客売価1")
        End Using
    End Sub

    <Fact>
    Public Sub 入力欄は離れるときに範囲と書式を確かめる()
        Using frm As New H1210SA.FrmH1210SA()
            ' The form must be shown so its fields can take focus and raise Validating.
            frm.Show()
            Application.DoEvents()

            Dim dept = Find(Of NnsTextBox.NnsTextBox)(frm, "txt部門")
            Assert.Contains("入力は 0-9999 です。", EnterAndLeave(frm, dept, "10000"))
            Assert.Same(dept, frm.ActiveControl)
            Assert.Null(EnterAndLeave(frm, dept, "12"))
            Assert.NotSame(dept, frm.ActiveControl)

            Dim cost = Find(Of NnsTextBox.NnsTextBox)(frm, "txt税抜原価1_1")
            ' 1234.5 is accepted and shown with its field's format as 1,234.50.
            Assert.Null(EnterAndLeave(frm, cost, "1234.5"))
            Assert.Equal("1,234.50", cost.Text)
            ' An empty entry is accepted and replaced by the field's default, 0.
            Assert.Null(EnterAndLeave(frm, cost, ""))
            Assert.Equal("0", cost.Text)

            ' The order date is on the third tab, so that page is selected first to make the field
            ' focusable.
            Find(Of TabControl)(frm, "Tab商品").SelectedIndex = 2
            Dim ordered = Find(Of NnsTextBox.NnsTextBox)(frm, "txt前回発注日")
            ' Month 13 fails the yyyyMMdd date check, so the value is rejected.
            Assert.Contains("入力は　日付 です。", EnterAndLeave(frm, ordered, "20261301"))
            Assert.Null(EnterAndLeave(frm, ordered, "20261215"))
            Assert.Equal("2026/12/15", ordered.Text)

            Find(Of TabControl)(frm, "Tab商品").SelectedIndex = 0
            Dim name = Find(Of NnsTextBox.NnsTextBox)(frm, "txt商品名")
            ' Each full-width character counts as 2 bytes, so 26 of them make 52 bytes, over the
            ' 50-byte limit.
            Assert.Contains("入力は半角50文字以内です。", EnterAndLeave(frm, name, New String("あ"c, 26)))
        End Using
    End Sub
End Class
