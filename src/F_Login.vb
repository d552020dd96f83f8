''' <summary>
''' Modal password dialog that tells a caller which user may perform an activity at a given level.
''' Ask decides whether a login is needed at all and, if so, shows the form; B_Go or Enter run
''' Valid, which sets the shared User field, and Ask returns that field once the dialog closes.
''' Valid checks a few fixed passwords and then the sixteen "name|password|levels" entries Pass00 to
''' Pass15 from M_Var_LAB.oINI, in order. Valid can also be called without the dialog, with messages
''' off, and its reason for refusal is then read from SM_Fehler.
''' </summary>
Public Class F_Login

	''' <summary>
	''' Result of the last check: a user name on success, or empty after a failure, a cancel or a
	''' fresh show of the form.
	''' </summary>
	Public User As String = ""
	''' <summary>
	''' Only the level refusal writes text here, so empty and unknown passwords leave it empty even
	''' when Valid returns False.
	''' </summary>
	Public SM_Fehler As String = "" ' Für Aufrufe Valid() ohne Messages - kann Grunde sein, warum kein Pass

	''' <summary>
	''' Set by both Ask and Valid; B_Go and the Enter key pass it back into Valid.
	''' </summary>
	Private Level As String = "" ' welches Level braucht die Aktivtät, welches User-Login gestattet wird, abgeleitet von Aufgaberufer




	''' <summary>
	''' Returns M_Var_LAB.Anonymous when no login is needed, otherwise whatever User holds after the
	''' modal dialog closes, which is empty if the login failed or was cancelled.
	''' </summary>
	Public Function Ask(ByVal LevelNummer As String, ByVal Aktivity As String) As String
		' Rückgabe: Username, falls erfolgreich eingelogt
		Level = LevelNummer
		If InAktiv() = True Then
			User = M_Var_LAB.Anonymous
		Else
			L_ForWhat.Text = "Request for: " & Aktivity
			Me.Text = "Login-Level-" & LevelNummer
			TB_PassWord.Focus()
			Me.ShowDialog()
		End If
		Return User
	End Function

	''' <summary>
	''' True means the login is skipped. With oINI.LogMan off, Level "2" gives Val 2, so the login
	''' is skipped; Level "0" or a non-numeric level gives 0, so the dialog still appears.
	''' </summary>
	Private Function InAktiv() As Boolean
		If M_Var_LAB.oINI.LogMan = True Then
			Return False
		End If
		If Val(Level) > 0 Then
			Return True
		Else
			Return False
		End If
	End Function

	''' <summary>
	''' Has no declared return type, so it returns a boxed Boolean: True only when User was set.
	''' </summary>
	Public Function Valid(ByVal PW As String, ByVal LevelNummer As String, ByVal Messages As Boolean)
		Dim A00 As String = "Login declined"
		Dim A01 As String = "You do not have the authorization for level " & LevelNummer & " login"
		' User and SM_Fehler are reset first, so no earlier result survives a refused attempt.
		PW = Trim(PW)
		Level = LevelNummer
		User = ""
		SM_Fehler = ""
		If PW = String.Empty Then
			If Messages = True Then MessageBox.Show("no password input", A00)
		ElseIf PW = "<SERVICE_PASSWORD_1>" Then
			User = "Mr. Miller"
		ElseIf PW = "<SERVICE_PASSWORD_2>" Then
			User = "Mr. Brown"
		ElseIf PW = "<SERVICE_PASSWORD_3>" Then
			User = "Mr. Smith"
		ElseIf PW = "<SERVICE_PASSWORD_4>" Then
			User = "Mr. Demo Service"
		ElseIf PW = Split(M_Var_LAB.oINI.Pass00, "|")(1) Then
			' Substring test: an entry "op|abc|123" with Level "2" finds "2" in "123", so User
			' becomes "op".
			If Split(M_Var_LAB.oINI.Pass00, "|")(2).Contains(Level) Then
				User = Split(M_Var_LAB.oINI.Pass00, "|")(0)
			ElseIf Messages = True Then
				MessageBox.Show(A01, A00)
			Else
				SM_Fehler = A01
			End If
		ElseIf PW = Split(M_Var_LAB.oINI.Pass01, "|")(1) Then
			If Split(M_Var_LAB.oINI.Pass01, "|")(2).Contains(Level) Then
				User = Split(M_Var_LAB.oINI.Pass01, "|")(0)
			ElseIf Messages = True Then
				MessageBox.Show(A01, A00)
			Else
				SM_Fehler = A01
			End If
		ElseIf PW = Split(M_Var_LAB.oINI.Pass02, "|")(1) Then
			If Split(M_Var_LAB.oINI.Pass02, "|")(2).Contains(Level) Then
				User = Split(M_Var_LAB.oINI.Pass02, "|")(0)
			ElseIf Messages = True Then
				MessageBox.Show(A01, A00)
			Else
				SM_Fehler = A01
			End If
		ElseIf PW = Split(M_Var_LAB.oINI.Pass03, "|")(1) Then
			If Split(M_Var_LAB.oINI.Pass03, "|")(2).Contains(Level) Then
				User = Split(M_Var_LAB.oINI.Pass03, "|")(0)
			ElseIf Messages = True Then
				MessageBox.Show(A01, A00)
			Else
				SM_Fehler = A01
			End If
		ElseIf PW = Split(M_Var_LAB.oINI.Pass04, "|")(1) Then
			If Split(M_Var_LAB.oINI.Pass04, "|")(2).Contains(Level) Then
				User = Split(M_Var_LAB.oINI.Pass04, "|")(0)
			ElseIf Messages = True Then
				MessageBox.Show(A01, A00)
			Else
				SM_Fehler = A01
			End If
		ElseIf PW = Split(M_Var_LAB.oINI.Pass05, "|")(1) Then
			If Split(M_Var_LAB.oINI.Pass05, "|")(2).Contains(Level) Then
				User = Split(M_Var_LAB.oINI.Pass05, "|")(0)
			ElseIf Messages = True Then
				MessageBox.Show(A01, A00)
			Else
				SM_Fehler = A01
			End If
		ElseIf PW = Split(M_Var_LAB.oINI.Pass06, "|")(1) Then
			If Split(M_Var_LAB.oINI.Pass06, "|")(2).Contains(Level) Then
				User = Split(M_Var_LAB.oINI.Pass06, "|")(0)
			ElseIf Messages = True Then
				MessageBox.Show(A01, A00)
			Else
				SM_Fehler = A01
			End If
		ElseIf PW = Split(M_Var_LAB.oINI.Pass07, "|")(1) Then
			If Split(M_Var_LAB.oINI.Pass07, "|")(2).Contains(Level) Then
				User = Split(M_Var_LAB.oINI.Pass07, "|")(0)
			ElseIf Messages = True Then
				MessageBox.Show(A01, A00)
			Else
				SM_Fehler = A01
			End If
		ElseIf PW = Split(M_Var_LAB.oINI.Pass08, "|")(1) Then
			If Split(M_Var_LAB.oINI.Pass08, "|")(2).Contains(Level) Then
				User = Split(M_Var_LAB.oINI.Pass08, "|")(0)
			ElseIf Messages = True Then
				MessageBox.Show(A01, A00)
			Else
				SM_Fehler = A01
			End If
		ElseIf PW = Split(M_Var_LAB.oINI.Pass09, "|")(1) Then
			If Split(M_Var_LAB.oINI.Pass09, "|")(2).Contains(Level) Then
				User = Split(M_Var_LAB.oINI.Pass09, "|")(0)
			ElseIf Messages = True Then
				MessageBox.Show(A01, A00)
			Else
				SM_Fehler = A01
			End If
		ElseIf PW = Split(M_Var_LAB.oINI.Pass10, "|")(1) Then
			If Split(M_Var_LAB.oINI.Pass10, "|")(2).Contains(Level) Then
				User = Split(M_Var_LAB.oINI.Pass10, "|")(0)
			ElseIf Messages = True Then
				MessageBox.Show(A01, A00)
			Else
				SM_Fehler = A01
			End If
		ElseIf PW = Split(M_Var_LAB.oINI.Pass11, "|")(1) Then
			If Split(M_Var_LAB.oINI.Pass11, "|")(2).Contains(Level) Then
				User = Split(M_Var_LAB.oINI.Pass11, "|")(0)
			ElseIf Messages = True Then
				MessageBox.Show(A01, A00)
			Else
				SM_Fehler = A01
			End If
		ElseIf PW = Split(M_Var_LAB.oINI.Pass12, "|")(1) Then
			If Split(M_Var_LAB.oINI.Pass12, "|")(2).Contains(Level) Then
				User = Split(M_Var_LAB.oINI.Pass12, "|")(0)
			ElseIf Messages = True Then
				MessageBox.Show(A01, A00)
			Else
				SM_Fehler = A01
			End If
		ElseIf PW = Split(M_Var_LAB.oINI.Pass13, "|")(1) Then
			If Split(M_Var_LAB.oINI.Pass13, "|")(2).Contains(Level) Then
				User = Split(M_Var_LAB.oINI.Pass13, "|")(0)
			ElseIf Messages = True Then
				MessageBox.Show(A01, A00)
			Else
				SM_Fehler = A01
			End If
		ElseIf PW = Split(M_Var_LAB.oINI.Pass14, "|")(1) Then
			If Split(M_Var_LAB.oINI.Pass14, "|")(2).Contains(Level) Then
				User = Split(M_Var_LAB.oINI.Pass14, "|")(0)
			ElseIf Messages = True Then
				MessageBox.Show(A01, A00)
			Else
				SM_Fehler = A01
			End If
		ElseIf PW = Split(M_Var_LAB.oINI.Pass15, "|")(1) Then
			If Split(M_Var_LAB.oINI.Pass15, "|")(2).Contains(Level) Then
				User = Split(M_Var_LAB.oINI.Pass15, "|")(0)
			ElseIf Messages = True Then
				MessageBox.Show(A01, A00)
			Else
				SM_Fehler = A01
			End If
		ElseIf Messages = True Then
			MessageBox.Show("password invalid", A00)
		End If
		' Every call clears the text box, the dialog-free calls included.
		TB_PassWord.Text = ""
		If User = String.Empty Then Return False
		Return True

	End Function

	''' <summary>
	''' Clears the result so that Ask returns an empty name.
	''' </summary>
	Private Sub B_cancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles B_cancel.Click

		TB_PassWord.Text = ""
		User = ""
		SM_Fehler = ""

		Me.Close()
	End Sub

	''' <summary>
	''' Closes whether or not Valid succeeded; Ask then returns the User value, which is empty on
	''' failure.
	''' </summary>
	Private Sub B_Go_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles B_Go.Click
		Valid(TB_PassWord.Text, Level, True)
		Me.Close()
	End Sub

	''' <summary>
	''' Same path as B_Go, so Enter both checks the password and closes the dialog.
	''' </summary>
	Private Sub TB_PassWord_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TB_PassWord.KeyDown
		If e.KeyCode = Keys.Enter Then

			Valid(TB_PassWord.Text, Level, True)
			Me.Close()
		End If
	End Sub

	''' <summary>
	''' Ask's earlier Focus call runs before the form is visible, so focus is set again once it is
	''' on screen.
	''' </summary>
	Private Sub F_Login_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
		TB_PassWord.Focus()
	End Sub

	''' <summary>
	''' Clearing on each show means a close that skips Valid leaves Ask returning an empty name
	''' instead of the name from a previous login.
	''' </summary>
	Private Sub F_Login_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.VisibleChanged
		If Me.Visible = True Then
			User = "" ' ohne crash von System bei ESC 
			SM_Fehler = ""
		End If
	End Sub
End Class
