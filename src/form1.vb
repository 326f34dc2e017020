''' <summary>
''' Takes pasted text and, on each line whose first non-blank character is a digit, appends the
''' chosen number of zeros after every digit, leaving other lines unchanged. Load clears the
''' controls and then fills the zero-count list, so nothing is selected until the user picks a
''' count. Conversion writes into txtAfter and, when cbCopy is checked, calls the copy handler.
''' </summary>
Public Class form1
    Private Sub form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        FormClear()
        FormInit()

    End Sub
    Private Sub FormClear()
        txtBefore.Text = ""
        txtAfter.Text = ""
        cmbQty.Text = ""
        cbBgn.Checked = False
        cbEnd.Checked = False
        cbCopy.Checked = False

    End Sub
    Private Sub FormInit()
        cmbQty.Items.Clear()
        ' The items are Integers 0 to 6, so the TryParse below always succeeds; 0 leaves
        ' lines unchanged.
        For q As Integer = 0 To 6
            cmbQty.Items.Add(q)
        Next
        cbCopy.Checked = True
    End Sub

    Private Sub btnClear_Click(sender As Object, e As EventArgs) Handles btnClear.Click
        txtBefore.Text = ""
    End Sub

    Private Sub btnPaste_Click(sender As Object, e As EventArgs) Handles btnPaste.Click
        Try
            ' クリップボードからテキストを取得
            txtBefore.Text = Clipboard.GetText()
        Catch ex As Exception
            MsgBox("クリップボードからの貼り付けに失敗しました。" & vbCrLf & ex.Message)
        End Try
    End Sub

    Private Sub btnSelect_Click(sender As Object, e As EventArgs) Handles btnSelect.Click
        Try
            txtAfter.SelectAll()
            txtAfter.Focus()
        Catch ex As Exception
            MsgBox("テキストの選択に失敗しました。" & vbCrLf & ex.Message)
        End Try
    End Sub

    Private Sub btnCopy_Click(sender As Object, e As EventArgs) Handles btnCopy.Click
        Try
            ' 変換後テキストを取得
            Dim afterText As String = txtAfter.Text
            If String.IsNullOrEmpty(afterText) Then
                MsgBox("コピーするテキストがありません。")
                Exit Sub
            End If

            ' 改行オプション追加（cbBgn, cbEnd）：変換で付いた改行は重ねない
            If cbBgn.Checked AndAlso Not afterText.StartsWith(vbCrLf) Then
                afterText = vbCrLf & afterText
            End If
            If cbEnd.Checked AndAlso Not afterText.EndsWith(vbCrLf) Then
                afterText &= vbCrLf
            End If

            ' クリップボードにコピー
            Clipboard.SetText(afterText)

        Catch ex As Exception
            MsgBox("クリップボードにコピーできませんでした。" & vbCrLf & ex.Message)
        End Try
    End Sub

    Private Sub btnChange_Click(sender As Object, e As EventArgs) Handles btnChange.Click
        Try
            ' 0の数を取得
            If cmbQty.SelectedIndex = -1 Then
                MsgBox("0の数を選択してください。")
                Exit Sub
            End If

            Dim qty As Integer = 0
            If Not Integer.TryParse(cmbQty.SelectedItem.ToString(), qty) Then
                MsgBox("0の数は数値で指定してください。")
                Exit Sub
            End If

            ' 入力テキストを行ごとに処理
            Dim lines() As String = txtBefore.Text.Split(New String() {Environment.NewLine}, StringSplitOptions.None)
            Dim result As New System.Text.StringBuilder()

            For Each line As String In lines
                ' 空行はそのまま追加
                If String.IsNullOrWhiteSpace(line) Then
                    ' Whitespace-only lines come out empty, losing their spaces.
                    result.AppendLine()
                    Continue For
                End If

                ' 先頭に「//」がある行（スペース許容）はそのまま追加
                ' 文字列の先頭にスペースがあっても許容
                If line.TrimStart().StartsWith("//") Then
                    result.AppendLine(line)
                    Continue For
                End If

                ' 先頭が数字でない場合は追加のみ
                If Not Char.IsDigit(line.TrimStart().First()) Then
                    result.AppendLine(line)
                    Continue For
                End If

                Dim newLine As String = ""

                ' 行をループして処理
                For Each c As Char In line
                    ' 現在の文字が数字である場合は後ろに0を追加
                    If Char.IsDigit(c) Then
                        newLine = newLine & c & New String("0"c, qty)
                    Else
                        ' 数字でない場合はそのまま新しい行に追加
                        newLine &= c
                    End If
                Next

                ' AppendLine ends every output line with a break, including the last, so the
                ' result always finishes with one.
                result.AppendLine(newLine)
            Next

            ' 改行オプション追加（cbBgn, cbEnd）
            If cbBgn.Checked Then
                result.Insert(0, vbCrLf)
            End If
            If cbEnd.Checked Then
                result.Append(vbCrLf)
            End If

            ' 変換後テキストボックスに表示
            txtAfter.Text = result.ToString()

            ' 自動コピー処理
            If cbCopy.Checked Then btnCopy_Click(sender, e)

        Catch ex As Exception
            MsgBox("変換処理に失敗しました。" & vbCrLf & ex.Message)
        End Try
    End Sub
End Class
