' Stand-in for Windows' calc.exe (the menu's "Windows Calculator" runs Process.Start("calc.exe")):
' a small four-function calculator. Built as calc.exe; with its folder on the PATH, Mono's
' Process.Start finds it and runs it under mono.
Namespace Calc

    Public Class frmCalc
        Inherits Form

        Private txtDisplay As New TextBox()
        Private vrAcc As Double
        Private vrOp As String = ""
        Private vrNewEntry As Boolean = True

        Public Sub New()
            Me.Text = "Calculator"
            Me.FormBorderStyle = FormBorderStyle.FixedSingle
            Me.MaximizeBox = False
            Me.ClientSize = New Size(4 * 48 + 10, 5 * 40 + 44)
            txtDisplay.ReadOnly = True
            txtDisplay.TabStop = False
            txtDisplay.TextAlign = HorizontalAlignment.Right
            txtDisplay.Font = New Font(FontFamily.GenericSansSerif, 14.0!)
            txtDisplay.SetBounds(5, 5, 4 * 48, 30)
            txtDisplay.Text = "0"
            Me.Controls.Add(txtDisplay)
            Dim keys As String() = {"7", "8", "9", "/", "4", "5", "6", "*", "1", "2", "3", "-", "0", ".", "=", "+", "C"}
            For i As Integer = 0 To keys.Length - 1
                Dim cmd As New Button()
                cmd.Text = keys(i)
                cmd.SetBounds(5 + (i Mod 4) * 48, 44 + (i \ 4) * 40, 44, 36)
                AddHandler cmd.Click, AddressOf cmdKey_Click
                Me.Controls.Add(cmd)
            Next
        End Sub

        Private Sub cmdKey_Click(ByVal sender As Object, ByVal e As EventArgs)
            Dim key As String = CType(sender, Button).Text
            Select Case key
                Case "C"
                    vrAcc = 0 : vrOp = "" : vrNewEntry = True : txtDisplay.Text = "0"
                Case "+", "-", "*", "/", "="
                    If vrOp = "" Then vrAcc = Val(txtDisplay.Text) Else vrAcc = Apply(vrAcc, vrOp, Val(txtDisplay.Text))
                    txtDisplay.Text = vrAcc.ToString(Globalization.CultureInfo.InvariantCulture)
                    ' = clears the pending operator, so pressing it again repeats nothing, unlike
                    ' Windows Calculator, which repeats the last operation.
                    vrOp = If(key = "=", "", key)
                    vrNewEntry = True
                Case Else
                    If vrNewEntry Then txtDisplay.Text = If(key = ".", "0.", key) : vrNewEntry = False : Return
                    If key = "." AndAlso txtDisplay.Text.Contains(".") Then Return
                    txtDisplay.Text = If(txtDisplay.Text = "0" AndAlso key <> ".", key, txtDisplay.Text & key)
            End Select
        End Sub

        Private Shared Function Apply(ByVal a As Double, ByVal op As String, ByVal b As Double) As Double
            Select Case op
                Case "+" : Return a + b
                Case "-" : Return a - b
                Case "*" : Return a * b
                ' Dividing by zero puts Infinity or NaN on the display, where Windows Calculator
                ' shows a cannot-divide-by-zero message.
                Case Else : Return a / b
            End Select
        End Function

        <STAThread>
        Public Shared Sub Main()
            Application.EnableVisualStyles()
            Application.Run(New frmCalc())
        End Sub
    End Class

End Namespace
