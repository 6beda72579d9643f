' Stand-in for the CustomControls library (CustomControls.TextBoxEx), a TextBox that checks its own input.
' Replaces the original CustomControls assembly; written from the designer call sites in src/.
Imports System.Globalization
Imports System.Text.RegularExpressions

Namespace CustomControls

    ''' <summary>TextBox that checks its text when it validates and reports the result through ErrorProvider.</summary>
    Public Class TextBoxEx
        Inherits TextBox

        Public Enum ValidTypes
            ''' <summary>No check at all (IsRequired and ValidateRegex are ignored too).</summary>
            NoneValidate
            ''' <summary>Any text.</summary>
            全て
            ''' <summary>A number (decimal point, sign and thousands separators allowed).</summary>
            数値
            ''' <summary>A whole number: optional sign and the digits 0-9.</summary>
            整数のみ
            ''' <summary>A whole number within the Int32 range.</summary>
            Int32
            ''' <summary>A whole number that must not be empty.</summary>
            NotEmpty_Integers
        End Enum

        Public Property ValidType As ValidTypes = ValidTypes.全て
        Public Property IsRequired As Boolean
        ''' <summary>Message shown when the text is invalid; empty gives a message for the ValidType.</summary>
        Public Property ErrorMessage As String = ""
        Public Property ErrorProvider As ErrorProvider
        ''' <summary>Optional pattern a non-empty text must match.</summary>
        Public Property ValidateRegex As String
        ''' <summary>Optional control whose Text also shows the error message (emptied when valid).</summary>
        Public Property DisplayControl As Control

        Protected Overrides Sub OnValidating(e As System.ComponentModel.CancelEventArgs)
            MyBase.OnValidating(e)
            Dim msg As String = CheckText()
            If ErrorProvider IsNot Nothing Then ErrorProvider.SetError(Me, msg)
            If DisplayControl IsNot Nothing Then DisplayControl.Text = msg
        End Sub

        ''' <summary>Returns "" when the text is valid, else the message to show.</summary>
        Private Function CheckText() As String
            If ValidType = ValidTypes.NoneValidate Then Return ""
            Dim s As String = Me.Text.Trim()
            Dim ok As Boolean
            If s = "" Then
                If IsRequired OrElse ValidType = ValidTypes.NotEmpty_Integers Then Return If(String.IsNullOrEmpty(ErrorMessage), "入力が必要です。", ErrorMessage)
                Return ""
            End If
            Select Case ValidType
                Case ValidTypes.数値
                    ok = Double.TryParse(s, NumberStyles.Float Or NumberStyles.AllowThousands, CultureInfo.CurrentCulture, Nothing)
                Case ValidTypes.整数のみ, ValidTypes.NotEmpty_Integers
                    ok = Regex.IsMatch(s, "^[+-]?[0-9]+$")
                Case ValidTypes.Int32
                    ok = Integer.TryParse(s, NumberStyles.AllowLeadingSign, CultureInfo.InvariantCulture, Nothing)
                Case Else
                    ok = True
            End Select
            If ok AndAlso Not String.IsNullOrEmpty(ValidateRegex) Then ok = Regex.IsMatch(s, ValidateRegex)
            If ok Then Return ""
            If Not String.IsNullOrEmpty(ErrorMessage) Then Return ErrorMessage
            Select Case ValidType
                Case ValidTypes.数値 : Return "数値を入力してください。"
                Case ValidTypes.整数のみ, ValidTypes.NotEmpty_Integers, ValidTypes.Int32 : Return "整数を入力してください。"
                Case Else : Return "入力に誤りがあります。"
            End Select
        End Function
    End Class

End Namespace
