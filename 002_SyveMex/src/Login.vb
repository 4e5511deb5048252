' Login form that may submit credentials taken from the command line, closes itself when no
' employee has a password, and otherwise prefills the last username. OK checks the credentials and
' closes the form only on success; on failure it tints both boxes red.
Imports IntraSell_DLL
Imports SyveMex_Base

Public Class Login

	Private Sub OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK.Click
		Try

			' The username is stored and saved even when the login that follows fails.
			Username = UsernameTextBox.Text
			saveLastUsername()
			If LoginUser(UsernameTextBox.Text, PasswordTextBox.Text) Then
				Me.Close()
			Else
				UsernameTextBox.ForeColor = Color.IndianRed
				PasswordTextBox.ForeColor = UsernameTextBox.ForeColor
			End If

		Catch ex As Exception
			HandleAppError(ex, Nothing)
		End Try
	End Sub

	Private Sub Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel.Click
		Try
			Me.Close()
			Application.Exit()
		Catch ex As Exception
			HandleAppError(ex, Nothing)
		End Try
	End Sub

	Sub Login_Load(sender As Object, e As EventArgs) Handles Me.Load
		Try

			Dim pw As String
			Dim us As String
			Try
				If Environment.CommandLine.Contains("username") And Environment.CommandLine.Contains("password") Then
					' Expects "username=x" as the first argument and "password=y" as the second; a
					' missing argument or value throws, and the exception is only logged.
					us = Environment.GetCommandLineArgs()(1).Split(New Char() {"="c})(1)
					pw = Environment.GetCommandLineArgs()(2).Split(New Char() {"="c})(1)
					Username = us
					UsernameTextBox.Text = us
					PasswordTextBox.Text = pw
					OK_Click(Nothing, Nothing)
				End If
			Catch ex As Exception
				WriteLog("Startparameters sind nicht wie erwartet. Beispiel ""username=ej password=ej""")
			End Try

			' Only non-null passwords are selected, so an empty result means no employee needs to
			' log in.
			Dim rd = OpenRecordset("select distinct passwort p from ofMitarbeiter where passwort is not null")
			If rd.Read Then
				If rd.IsDBNull(0) Then
					WriteLog("Weiter ohne Anmedlung ...")
					rd.Close()
					Me.Close()
				End If
			Else
				WriteLog("Weiter ohne Anmedlung ...")
				rd.Close()
				Me.Close()
			End If
			rd.Close()

			readLastUsername()

			UsernameTextBox.Text = Username

		Catch ex As Exception
			HandleAppError(ex, Nothing)
		End Try
	End Sub
End Class
