' Checks a typed activation code against a fixed in-form list, closing the dialog with OK on a
' match and ending the application on cancel. Case is ignored because input is uppercased first,
' but spacing and dashes must match an entry exactly.
Imports System.Collections.Generic

Public Class SerialForm
  Public LegalClose As Boolean = False '/ FormClosing esemény jogos bezárása /

  Private Sub ButtonOK_Click(sender As Object, e As System.EventArgs) Handles ButtonOK.Click
    Dim Serials As New List(Of String)
    Serials.Add("KO79 - 10D2 - PO31 - UA57 - 564L")
    Serials.Add("1L98 - 3H9W - 0YOF - VSX7 - X3E1")
    Serials.Add("OGRT - V54B - 0UXZ - 6T66 - 28C4")
    Serials.Add("6RD7 - 8072 - D637 - DS17 - UV66")
    Serials.Add("31S7 - 4334 - 59AS - W185 - W2R3")
    Serials.Add("HF2S - 60Y8 - E267 - 0S62 - 288A")
    Serials.Add("2D5I - V337 - KMKF - 7VS4 - V5W3")
    Serials.Add("7V6P - 8463 - BFQ6 - 5B0K - 04F0")
    Serials.Add("OON3 - 2IO9 - 71I6 - D53Z - 383I")
    Serials.Add("9O00 - X3I0 - 4B46 - 300K - R3G4")
    Serials.Add("S5FM - SG3T - V7A1 - 7TTB - GG84")
    Serials.Add("Y9PO - T649 - 62JK - H4A4 - J0U2")
    Serials.Add("468Z - 1CHU - 295Z - 4O51 - 4734")
    Serials.Add("U09Z - WFAC - S3PB - 1Q5N - 392W")
    Serials.Add("KYIS - N9EN - 856O - 67LV - BZF2")

    SerialBox.Text = SerialBox.Text.ToUpper

    ' List.Contains uses exact string equality, so leading or trailing spaces, or missing " - "
    ' separators, make a valid code fail.
    If Serials.Contains(SerialBox.Text.ToUpper) Then
      MsgBox("A program aktiválásra került!")
      Me.DialogResult = Windows.Forms.DialogResult.OK
      ' Set before Close so the flag is already True while the form is closing.
      LegalClose = True
      Me.Close()
    Else
      MsgBox("Hibás kód!", vbCritical, "Hiba")
      ' On failure the box is cleared and the dialog stays open for another try.
      SerialBox.ResetText()
    End If
  End Sub

  Private Sub ButtonCancel_Click(sender As Object, e As System.EventArgs) Handles ButtonCancel.Click
    Me.DialogResult = Windows.Forms.DialogResult.Cancel
    ' Exits the whole application rather than only returning Cancel, and LegalClose stays False.
    Application.Exit()
  End Sub
End Class
