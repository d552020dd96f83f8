''' <summary>
''' Edits sixteen stored credential entries, each held on oINI as one pipe-joined string of three
''' parts that map to the UN, PW and LE text boxes of the same number. Showing the form splits every
''' stored string into its three boxes; saving rejects any box holding a pipe, then trims and
''' rejoins the parts and writes them back together with the LogMan flag. Cancel hides the form
''' without writing, and the CB_hide checkbox controls whether the password boxes mask their text.
''' </summary>
Public Class F_LoginMan
    Private Sub F_LoginMan_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged

        ' This runs on both show and hide, so the form always opens with the hide option checked;
        ' when the value actually changes, the CheckedChanged handler masks all password boxes.
        CB_hide.Checked = True

        ' Reloading on every show discards unsaved edits left in the boxes after Cancel, because
        ' the stored strings overwrite them.
        If Me.Visible = True Then
            Dim temp() As String

            CB_aktiv.Checked = oINI.LogMan

            ' Each stored string must split into at least three parts, because indexes 0 to 2 are
            ' read directly; a value with fewer separators throws here. For example,
            ' "alice|secret|x" fills the three boxes with alice, secret and x, and any parts after
            ' the third are ignored.
            temp = Split(oINI.Pass00, "|")
            TB_UN00.Text = temp(0)
            TB_PW00.Text = temp(1)
            TB_LE00.Text = temp(2)

            temp = Split(oINI.Pass01, "|")
            TB_UN01.Text = temp(0)
            TB_PW01.Text = temp(1)
            TB_LE01.Text = temp(2)

            temp = Split(oINI.Pass02, "|")
            TB_UN02.Text = temp(0)
            TB_PW02.Text = temp(1)
            TB_LE02.Text = temp(2)

            temp = Split(oINI.Pass03, "|")
            TB_UN03.Text = temp(0)
            TB_PW03.Text = temp(1)
            TB_LE03.Text = temp(2)

            temp = Split(oINI.Pass04, "|")
            TB_UN04.Text = temp(0)
            TB_PW04.Text = temp(1)
            TB_LE04.Text = temp(2)

            temp = Split(oINI.Pass05, "|")
            TB_UN05.Text = temp(0)
            TB_PW05.Text = temp(1)
            TB_LE05.Text = temp(2)

            temp = Split(oINI.Pass06, "|")
            TB_UN06.Text = temp(0)
            TB_PW06.Text = temp(1)
            TB_LE06.Text = temp(2)

            temp = Split(oINI.Pass07, "|")
            TB_UN07.Text = temp(0)
            TB_PW07.Text = temp(1)
            TB_LE07.Text = temp(2)

            temp = Split(oINI.Pass08, "|")
            TB_UN08.Text = temp(0)
            TB_PW08.Text = temp(1)
            TB_LE08.Text = temp(2)

            temp = Split(oINI.Pass09, "|")
            TB_UN09.Text = temp(0)
            TB_PW09.Text = temp(1)
            TB_LE09.Text = temp(2)

            temp = Split(oINI.Pass10, "|")
            TB_UN10.Text = temp(0)
            TB_PW10.Text = temp(1)
            TB_LE10.Text = temp(2)

            temp = Split(oINI.Pass11, "|")
            TB_UN11.Text = temp(0)
            TB_PW11.Text = temp(1)
            TB_LE11.Text = temp(2)

            temp = Split(oINI.Pass12, "|")
            TB_UN12.Text = temp(0)
            TB_PW12.Text = temp(1)
            TB_LE12.Text = temp(2)

            temp = Split(oINI.Pass13, "|")
            TB_UN13.Text = temp(0)
            TB_PW13.Text = temp(1)
            TB_LE13.Text = temp(2)

            temp = Split(oINI.Pass14, "|")
            TB_UN14.Text = temp(0)
            TB_PW14.Text = temp(1)
            TB_LE14.Text = temp(2)

            temp = Split(oINI.Pass15, "|")
            TB_UN15.Text = temp(0)
            TB_PW15.Text = temp(1)
            TB_LE15.Text = temp(2)
        End If

    End Sub

    Private Sub B_cancel_Click(sender As Object, e As EventArgs) Handles B_cancel.Click
        ' Only hides the form, so oINI keeps its previous values.
        Me.Hide()
    End Sub

    Private Sub B_save_Click(sender As Object, e As EventArgs) Handles B_save.Click
        ' The pipe is the field separator in the stored strings, so a pipe inside a box would
        ' shift the parts on the next split. The check runs on the raw text before trimming and
        ' aborts the whole save, leaving oINI unchanged.
        If HasSeparator(TB_UN00, TB_PW00, TB_LE00, TB_UN01, TB_PW01, TB_LE01, TB_UN02, TB_PW02, TB_LE02,
                        TB_UN03, TB_PW03, TB_LE03, TB_UN04, TB_PW04, TB_LE04, TB_UN05, TB_PW05, TB_LE05,
                        TB_UN06, TB_PW06, TB_LE06, TB_UN07, TB_PW07, TB_LE07, TB_UN08, TB_PW08, TB_LE08,
                        TB_UN09, TB_PW09, TB_LE09, TB_UN10, TB_PW10, TB_LE10, TB_UN11, TB_PW11, TB_LE11,
                        TB_UN12, TB_PW12, TB_LE12, TB_UN13, TB_PW13, TB_LE13, TB_UN14, TB_PW14, TB_LE14,
                        TB_UN15, TB_PW15, TB_LE15) Then
            MsgBox("The character | cannot be used in these fields.")
            Exit Sub
        End If

        ' Trim removes leading and trailing spaces before the join, so "  bob " is stored as
        ' "bob". Empty boxes still produce two separators, for example "||", which keeps the
        ' three-part shape that the load step indexes.
        oINI.Pass00 = Trim(TB_UN00.Text) & "|" & Trim(TB_PW00.Text) & "|" & Trim(TB_LE00.Text)
        oINI.Pass01 = Trim(TB_UN01.Text) & "|" & Trim(TB_PW01.Text) & "|" & Trim(TB_LE01.Text)
        oINI.Pass02 = Trim(TB_UN02.Text) & "|" & Trim(TB_PW02.Text) & "|" & Trim(TB_LE02.Text)
        oINI.Pass03 = Trim(TB_UN03.Text) & "|" & Trim(TB_PW03.Text) & "|" & Trim(TB_LE03.Text)
        oINI.Pass04 = Trim(TB_UN04.Text) & "|" & Trim(TB_PW04.Text) & "|" & Trim(TB_LE04.Text)
        oINI.Pass05 = Trim(TB_UN05.Text) & "|" & Trim(TB_PW05.Text) & "|" & Trim(TB_LE05.Text)
        oINI.Pass06 = Trim(TB_UN06.Text) & "|" & Trim(TB_PW06.Text) & "|" & Trim(TB_LE06.Text)
        oINI.Pass07 = Trim(TB_UN07.Text) & "|" & Trim(TB_PW07.Text) & "|" & Trim(TB_LE07.Text)
        oINI.Pass08 = Trim(TB_UN08.Text) & "|" & Trim(TB_PW08.Text) & "|" & Trim(TB_LE08.Text)
        oINI.Pass09 = Trim(TB_UN09.Text) & "|" & Trim(TB_PW09.Text) & "|" & Trim(TB_LE09.Text)
        oINI.Pass10 = Trim(TB_UN10.Text) & "|" & Trim(TB_PW10.Text) & "|" & Trim(TB_LE10.Text)
        oINI.Pass11 = Trim(TB_UN11.Text) & "|" & Trim(TB_PW11.Text) & "|" & Trim(TB_LE11.Text)
        oINI.Pass12 = Trim(TB_UN12.Text) & "|" & Trim(TB_PW12.Text) & "|" & Trim(TB_LE12.Text)
        oINI.Pass13 = Trim(TB_UN13.Text) & "|" & Trim(TB_PW13.Text) & "|" & Trim(TB_LE13.Text)
        oINI.Pass14 = Trim(TB_UN14.Text) & "|" & Trim(TB_PW14.Text) & "|" & Trim(TB_LE14.Text)
        oINI.Pass15 = Trim(TB_UN15.Text) & "|" & Trim(TB_PW15.Text) & "|" & Trim(TB_LE15.Text)

        ' The active flag is written only on a successful save, together with the sixteen entries.
        oINI.LogMan = CB_aktiv.Checked

        ' Hiding raises VisibleChanged again, which re-checks the hide option and so masks the
        ' passwords.
        Me.Hide()
    End Sub

    Private Function HasSeparator(ParamArray boxes() As TextBox) As Boolean
        ' The check stops at the first box containing a pipe, so the order of the arguments does
        ' not change the result.
        For Each box As TextBox In boxes
            If box.Text.Contains("|") Then Return True
        Next
        ' This is also reached when no boxes are passed, so an empty list counts as having no
        ' separator.
        Return False
    End Function

    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CB_hide.CheckedChanged
        ' UseSystemPasswordChar takes effect on text already in a box, so toggling the checkbox
        ' reveals or masks the loaded passwords immediately without reloading them.
        If CB_hide.Checked Then
            TB_PW00.UseSystemPasswordChar = True
            TB_PW01.UseSystemPasswordChar = True
            TB_PW02.UseSystemPasswordChar = True
            TB_PW03.UseSystemPasswordChar = True
            TB_PW04.UseSystemPasswordChar = True
            TB_PW05.UseSystemPasswordChar = True
            TB_PW06.UseSystemPasswordChar = True
            TB_PW07.UseSystemPasswordChar = True
            TB_PW08.UseSystemPasswordChar = True
            TB_PW09.UseSystemPasswordChar = True
            TB_PW10.UseSystemPasswordChar = True
            TB_PW11.UseSystemPasswordChar = True
            TB_PW12.UseSystemPasswordChar = True
            TB_PW13.UseSystemPasswordChar = True
            TB_PW14.UseSystemPasswordChar = True
            TB_PW15.UseSystemPasswordChar = True
        Else
            TB_PW00.UseSystemPasswordChar = False
            TB_PW01.UseSystemPasswordChar = False
            TB_PW02.UseSystemPasswordChar = False
            TB_PW03.UseSystemPasswordChar = False
            TB_PW04.UseSystemPasswordChar = False
            TB_PW05.UseSystemPasswordChar = False
            TB_PW06.UseSystemPasswordChar = False
            TB_PW07.UseSystemPasswordChar = False
            TB_PW08.UseSystemPasswordChar = False
            TB_PW09.UseSystemPasswordChar = False
            TB_PW10.UseSystemPasswordChar = False
            TB_PW11.UseSystemPasswordChar = False
            TB_PW12.UseSystemPasswordChar = False
            TB_PW13.UseSystemPasswordChar = False
            TB_PW14.UseSystemPasswordChar = False
            TB_PW15.UseSystemPasswordChar = False
        End If
    End Sub
End Class
