Namespace SyreRex

    ''' <summary>
    ''' A TextBox that only takes the typed characters of the chosen character set,
    ''' refuses the forbidden characters and can turn letters into capitals.
    ''' </summary>
    ''' <remarks></remarks>
    Public Class FilteredTextBox
        Inherits System.Windows.Forms.TextBox

        Enum CharacterSet As Integer
            LetterOnly
            DigitOnly
            LetterOrDigit
            All
        End Enum

        Private m_CharacterSet As CharacterSet = CharacterSet.All
        Private m_ForbiddenChars As String = String.Empty
        Private m_CapitalLettersOnly As Boolean = False

        Public Property CharacterSetToUse() As CharacterSet
            Get
                Return m_CharacterSet
            End Get
            Set(ByVal value As CharacterSet)
                m_CharacterSet = value
            End Set
        End Property

        Public Property ForbiddenChars() As String
            Get
                Return m_ForbiddenChars
            End Get
            Set(ByVal value As String)
                m_ForbiddenChars = value
            End Set
        End Property

        Public Property CapitalLettersOnly() As Boolean
            Get
                Return m_CapitalLettersOnly
            End Get
            Set(ByVal value As Boolean)
                m_CapitalLettersOnly = value
            End Set
        End Property

        'Filter the typed characters, control keys (backspace, copy...) pass
        Protected Overrides Sub OnKeyPress(ByVal e As KeyPressEventArgs)
            If Not Char.IsControl(e.KeyChar) Then
                Select Case m_CharacterSet
                    Case CharacterSet.LetterOnly
                        If Not Char.IsLetter(e.KeyChar) Then e.Handled = True
                    Case CharacterSet.DigitOnly
                        If Not Char.IsDigit(e.KeyChar) Then e.Handled = True
                    Case CharacterSet.LetterOrDigit
                        If Not Char.IsLetterOrDigit(e.KeyChar) Then e.Handled = True
                End Select

                If Not String.IsNullOrEmpty(m_ForbiddenChars) AndAlso m_ForbiddenChars.IndexOf(e.KeyChar) >= 0 Then e.Handled = True

                If m_CapitalLettersOnly Then e.KeyChar = Char.ToUpper(e.KeyChar)
            End If

            MyBase.OnKeyPress(e)
        End Sub

    End Class

End Namespace
