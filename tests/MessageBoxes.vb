Imports System.Reflection

' Every test shows forms on the one X display, so the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Answers the modal message boxes that the code under test shows. Under Mono a message box is a
''' form in Application.OpenForms: this Windows Forms timer, started before the call, keeps each
''' box's text and presses its button named Answer, or its OK button where it has no such one.
''' </summary>
Public Class MessageBoxes
    Implements IDisposable
    Public ReadOnly Texts As New List(Of String)
    Private ReadOnly Answer As String
    Private ReadOnly Answered As New List(Of Form)
    Private WithEvents Ticker As New Timer With {.Interval = 50}

    Public Sub New(Optional ByVal Answer As String = "OK")
        Me.Answer = Answer
        Ticker.Start()
    End Sub

    Private Sub Ticker_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Ticker.Tick
        For Each Box As Form In Application.OpenForms.Cast(Of Form).ToList
            If Box.GetType.Name = "MessageBoxForm" AndAlso Not Answered.Contains(Box) Then
                Answered.Add(Box)
                Texts.Add(Box.GetType.GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(Box))
                For Each Control As Control In Box.Controls
                    If Control.Text = Answer OrElse Control.Text = "OK" Then CType(Control, Button).PerformClick()
                Next
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Ticker.Dispose()
    End Sub
End Class
