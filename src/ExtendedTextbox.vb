''' <summary>
''' TextBox qui peut n'accepter que des chiffres, sélectionner son texte quand il reçoit le focus
''' (au clavier ou d'un clic) et retirer les espaces aux deux bouts quand il le perd.
''' </summary>
Public Class ExtendedTextbox
    Inherits System.Windows.Forms.TextBox

    Public Enum KeystrokeOption
        Normal = 0
        NumbersOnly = 1
    End Enum

    Public Property KeyStrokes As KeystrokeOption = KeystrokeOption.Normal
    ' Avec NumbersOnly, laissent aussi passer le séparateur décimal, le signe moins ou le
    ' séparateur des milliers de la culture courante.
    Public Property DecimalPoint As Boolean
    Public Property MinusSign As Boolean
    Public Property ThousandsSeparator As Boolean
    Public Property HighlightText As Boolean
    Public Property TrimSpaces As Boolean

    Protected Overrides Sub OnKeyPress(e As KeyPressEventArgs)
        ' Les touches de contrôle (retour arrière, copier, coller...) passent toujours.
        If KeyStrokes = KeystrokeOption.NumbersOnly AndAlso
           Not (e.KeyChar >= "0"c AndAlso e.KeyChar <= "9"c) AndAlso Not Char.IsControl(e.KeyChar) Then
            Dim format As System.Globalization.NumberFormatInfo = System.Globalization.NumberFormatInfo.CurrentInfo
            Dim key As String = e.KeyChar.ToString
            e.Handled = Not ((DecimalPoint AndAlso key = format.NumberDecimalSeparator) OrElse
                             (MinusSign AndAlso key = format.NegativeSign) OrElse
                             (ThousandsSeparator AndAlso key = format.NumberGroupSeparator))
        End If
        MyBase.OnKeyPress(e)
    End Sub

    ' focusing : vrai jusqu'à la fin du message qui a donné le focus, où appuie le clic qui l'a donné.
    ' focusClick : vrai de l'appui de ce clic à son relâchement.
    Private focusing As Boolean
    Private focusClick As Boolean

    Protected Overrides Sub OnGotFocus(e As EventArgs)
        MyBase.OnGotFocus(e)
        If HighlightText Then SelectAll()
        focusing = True
        BeginInvoke(New MethodInvoker(Sub() focusing = False))
    End Sub

    Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
        focusClick = focusing
        MyBase.OnMouseDown(e)
    End Sub

    ' Le clic qui donne le focus place ensuite le curseur : son relâchement sélectionne tout, sauf
    ' s'il a tiré une sélection.
    Protected Overrides Sub OnMouseUp(e As MouseEventArgs)
        MyBase.OnMouseUp(e)
        If HighlightText AndAlso focusClick AndAlso SelectionLength = 0 Then SelectAll()
        focusClick = False
    End Sub

    Protected Overrides Sub OnLeave(e As EventArgs)
        If TrimSpaces Then Text = Text.Trim()
        MyBase.OnLeave(e)
    End Sub
End Class
