''' <summary>
''' Runs a two-step registration stored in My.Settings. A serial typed on the form is turned into a
''' numeric request key. Later, an activation key is checked against a value worked out from that
''' saved request key. Actualload picks which boxes can be edited from the stored serial,
''' GenerateKey saves Serial and keyreq, Activatebutt_Click saves actkey when the key matches, and
''' Resetbutt_Click sets Serial and keyreq back to 0. On closing, Form1 is closed if actkey is still
''' 0; otherwise it is made fully opaque.
''' </summary>
Public Class Registration

    ''' <summary>
    ''' Read once when the form instance is created, so Actualload sees the settings as they were
    ''' before this form opened.
    ''' </summary>
    Dim serial As String = My.Settings.Serial
    Dim actkey As String = My.Settings.actkey
    Dim keyreq As String = My.Settings.keyreq

    Dim rndnumber As Random
    Dim number As Integer
    Dim actual As String

    Private Sub Registration_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Actualload()
    End Sub

    Private Sub Actualload()

        Me.MinimizeBox = False
        Me.MaximizeBox = False

        Serialbox.CharacterCasing = CharacterCasing.Upper

        ' A stored serial of "0" is what Resetbutt_Click leaves behind, so only the serial box is
        ' editable. Otherwise the saved serial and request key are shown and only the activation
        ' box accepts input.
        If serial = "0" Then
            Serialbox.ReadOnly = False
            Keyreqbox.ReadOnly = True
            actkeybox.ReadOnly = True

        Else
            Serialbox.Text = My.Settings.Serial
            Keyreqbox.Text = My.Settings.keyreq

            Serialbox.ReadOnly = True
            Keyreqbox.ReadOnly = True
            actkeybox.ReadOnly = False

            Generatebutt.Visible = False

        End If
    End Sub

    Private Sub GenerateKey()
        Try
            rndnumber = New Random
            ' Gives a value from 1 to 99999; the upper bound is exclusive.
            number = rndnumber.Next(1, 100000)

            ' "LAB1234" leaves "1234". This text is multiplied later, so non-numeric leftovers
            ' raise an error that the Catch reports.
            Dim productnumber = Serialbox.Text.Replace("LAB", "")

            Dim Charcount = Serialbox.Text.Count()


            ' The count covers the whole serial including "LAB", so a valid serial has exactly
            ' four other characters.
            If Charcount <> 7 Then
                MessageBox.Show("You have entered an invalid Serial Number", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If

            If Serialbox.Text.Contains("LAB") = False Then
                MessageBox.Show("You have entered an invalid Serial Number", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If

            ' The random number is joined as text to six date digits, e.g. 42 followed by the date
            ' digits gives an eight-character string.
            actual = (number) & Date.Now.ToString("ddMMyy")

            ' Both strings are converted to numbers for the multiplication, e.g. 12345678 * 1234 =
            ' 15234566652, and the result is stored back as text.
            actual = Math.Round(actual * productnumber, 0)

            Keyreqbox.Text = actual

            ' Saving both values lets the form reopen straight into the activation layout after
            ' the program is closed.
            My.Settings.Serial = Serialbox.Text
            My.Settings.keyreq = Keyreqbox.Text

            My.Settings.Save()

            Serialbox.ReadOnly = True
            actkeybox.ReadOnly = False

            Generatebutt.Visible = False

        Catch ex As Exception
            MessageBox.Show("There has bee an error containing :- " & vbCrLf & vbCrLf & ex.Message, "", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try

    End Sub

    Private Sub Generatebutt_Click(sender As Object, e As EventArgs) Handles Generatebutt.Click
        GenerateKey()
    End Sub

    Private Sub Activatebutt_Click(sender As Object, e As EventArgs) Handles Activatebutt.Click
        Try


            ' This is the expected key: keyreq * 1.456 / 3, rounded to a whole number, e.g. a
            ' keyreq of 3000 gives 4368 / 3 = 1456. It is computed before the input checks, so a
            ' bad stored keyreq goes to the Catch.
            Dim keycert As Decimal = Math.Round(((My.Settings.keyreq * 1.456) / 3), 0)

            If actkeybox.Text = Nothing Then
                MessageBox.Show("Please input a activation key", "Activate Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If

            If IsNumeric(actkeybox.Text) = False Then
                MessageBox.Show("Please input a activation key - This is numerical", "Activate Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If

            ' The typed text is compared with the Decimal as a number, not as text.
            If actkeybox.Text = keycert Then
                My.Settings.actkey = actkeybox.Text

                My.Settings.Save()

                MessageBox.Show("Software is now fully registered.", "Thank You", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Me.Close()

            Else
                MsgBox("You have enetrered and incorrect key - Please try again")
                Exit Sub
            End If

        Catch ex As Exception
            MessageBox.Show("There has bee an error containing :- " & vbCrLf & vbCrLf & ex.Message, "", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try
    End Sub

    Private Sub Resetbutt_Click(sender As Object, e As EventArgs) Handles Resetbutt.Click
        Dim result = MessageBox.Show("This will reset the registration and you will need to request a new key" & vbCrLf & vbCrLf & "Are you sure ??", "Reset Data", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
        If result = DialogResult.OK Then
            ' Writing 0 makes the serial = "0" test in Actualload choose the first-time layout.
            ' actkey is left unchanged.
            My.Settings.Serial = 0
            My.Settings.keyreq = 0
            My.Settings.Save()

            Serialbox.ReadOnly = False
            Keyreqbox.ReadOnly = True
            actkeybox.ReadOnly = True

            Generatebutt.Visible = True

            Serialbox.Text = Nothing
            Keyreqbox.Text = Nothing
        Else
            MsgBox("Dont reset")
        End If

    End Sub

    Private Sub Registration_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing

        ' An actkey of 0 means the software was never activated, so closing this form also closes
        ' Form1.
        If My.Settings.actkey = 0 Then
            Form1.Close()
        Else
            Form1.Opacity = 1
        End If

    End Sub

    Private Sub HelpButt_Click(sender As Object, e As EventArgs) Handles HelpButt.Click
        Dim message As String

        message = "Enter your serial number and click ' Generate ' " & vbCrLf & vbCrLf & "Once the 'Key Request ' Has been generated, Please copy" & vbCrLf & "and email or PM me on UKVAC and I will sent you the" & vbCrLf & "Activation code. Insert the code Into the ' Registartion box '" & vbCrLf & "and click register. The softwre will now registerand this" & vbCrLf & "screen will not apear on startup again" & vbCrLf & vbCrLf & "Once you have generated the key it is saved so you can close" & vbCrLf & "The sofwtare and come back again once you have the activation" & vbCrLf & "Code"

        MessageBox.Show(message, "Help !", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub Label4_Click(sender As Object, e As EventArgs) Handles Label4.Click
        Try
            ' Any failure to start the mail handler is ignored.
            System.Diagnostics.Process.Start("mailto:support@mail.example")
        Catch ex As Exception

        End Try
    End Sub
End Class
