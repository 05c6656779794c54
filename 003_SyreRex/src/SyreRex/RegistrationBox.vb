' Lets a user enter a 25-character key in five FilteredTextBox segments of five characters each,
' shown as one control. Filter settings written here are copied to all five segments, but their
' getters read segment 0 only. Filling a segment moves focus onward in the TabIndex order that the
' RightToLeft setter arranges. Text splits the key across the segments or joins it back in reading
' direction.
Namespace SyreRex

    Public Class RegistrationBox
        ''' <summary>
        ''' CType in CharacterSetToUse converts between this enum and FilteredTextBox.CharacterSet
        ''' by numeric value, so the members here must stay in the same order as that enum's.
        ''' </summary>
        Enum CharacterSet As Integer
            LetterOnly
            DigitOnly
            LetterOrDigit
            All
        End Enum

        ''' <summary>
        ''' Holds five segments, indices 0 to 4, in left-to-right order; the filter properties and
        ''' the Text setter index into it.
        ''' </summary>
        Dim allTextBoxes(4) As FilteredTextBox

        Public Sub New()

            ' This call is required by the Windows Form Designer.
            InitializeComponent()

            ' Add any initialization after the InitializeComponent() call.
            allTextBoxes(0) = FirstSegment
            allTextBoxes(1) = SecondSegment
            allTextBoxes(2) = ThirdSegment
            allTextBoxes(3) = FourthSegment
            allTextBoxes(4) = FifthSegment
        End Sub

        Public Property CharacterSetToUse() As CharacterSet
            Get
                ' The property reports segment 0's value for the whole control, which holds as
                ' long as the segments are set only through this setter.
                Return CType(allTextBoxes(0).CharacterSetToUse, CharacterSet)
            End Get
            Set(ByVal value As CharacterSet)
                For Each textbox As FilteredTextBox In allTextBoxes
                    textbox.CharacterSetToUse = CType(value, FilteredTextBox.CharacterSet)
                Next textbox
            End Set
        End Property

        Public Property ForbiddenChars() As String
            Get
                Return CType(allTextBoxes(0).ForbiddenChars, String)
            End Get
            Set(ByVal value As String)
                For Each textbox As FilteredTextBox In allTextBoxes
                    textbox.ForbiddenChars = value
                Next textbox
            End Set
        End Property

        Public Property CapitalLettersOnly() As Boolean
            Get
                Return CType(allTextBoxes(0).CapitalLettersOnly, Boolean)
            End Get
            Set(ByVal value As Boolean)
                For Each textbox As FilteredTextBox In allTextBoxes
                    textbox.CapitalLettersOnly = value
                Next textbox
            End Set
        End Property


        Public Overloads Property [ReadOnly]() As Boolean

            Get
                Return CType(allTextBoxes(0).ReadOnly, Boolean)
            End Get
            Set(ByVal value As Boolean)
                For Each textbox As FilteredTextBox In allTextBoxes
                    textbox.ReadOnly = value
                Next textbox
            End Set
        End Property
        'MarkAllText
        Private Sub MarkAllText(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim box As TextBox = CType(sender, TextBox)
            box.SelectAll()
        End Sub

        'OnTextChanged
        Private Sub MoveOn(ByVal sender As Object, ByVal e As System.EventArgs) Handles FirstSegment.TextChanged, SecondSegment.TextChanged, ThirdSegment.TextChanged, FourthSegment.TextChanged, FifthSegment.TextChanged
            Dim box As FilteredTextBox = CType(sender, FilteredTextBox)
            ' Any change that reaches exactly five characters fires this, including one made by
            ' the Text setter. Focus goes forward among tab stops only and does not wrap past the
            ' last segment.
            If box.Text.Length = 5 Then
                Me.SelectNextControl(CType(box, Control), True, True, False, False)
            End If
        End Sub

        Overrides Property RightToLeft() As Windows.Forms.RightToLeft
            Get
                Return MyBase.RightToLeft
            End Get
            Set(ByVal Value As Windows.Forms.RightToLeft)
                MyBase.RightToLeft = Value

                ' Segments get even TabIndex values 0 to 8, from FifthSegment to FirstSegment when
                ' right-to-left and from FirstSegment to FifthSegment otherwise, so MoveOn
                ' advances in reading direction.
                If MyBase.RightToLeft = Windows.Forms.RightToLeft.Yes Then
                    FifthSegment.TabIndex = 0
                    SeparatorLabel4.TabIndex = 1
                    FourthSegment.TabIndex = 2
                    SeparatorLabel4.TabIndex = 3
                    ThirdSegment.TabIndex = 4
                    SeparatorLabel4.TabIndex = 5
                    SecondSegment.TabIndex = 6
                    SeparatorLabel4.TabIndex = 7
                    FirstSegment.TabIndex = 8
                Else
                    FifthSegment.TabIndex = 8
                    SeparatorLabel1.TabIndex = 7
                    FourthSegment.TabIndex = 6
                    SeparatorLabel1.TabIndex = 5
                    ThirdSegment.TabIndex = 4
                    SeparatorLabel1.TabIndex = 3
                    SecondSegment.TabIndex = 2
                    SeparatorLabel1.TabIndex = 1
                    FirstSegment.TabIndex = 0

                End If
            End Set
        End Property


        Overrides Property [Text]() As String
            Get
                ' This mirrors the setter: setting "AAAAABBBBB" right-to-left puts AAAAA in
                ' FifthSegment and BBBBB in FourthSegment, and this line returns "AAAAABBBBB".
                If MyBase.RightToLeft = Windows.Forms.RightToLeft.Yes Then Return FifthSegment.Text & FourthSegment.Text & ThirdSegment.Text & SecondSegment.Text & FirstSegment.Text

                Return FirstSegment.Text & SecondSegment.Text & ThirdSegment.Text & FourthSegment.Text & FifthSegment.Text
            End Get
            Set(ByVal Value As String)
                Me.ClearAllTextBoxes()
                Dim i As Integer = 0
                ' Characters past the 25th are dropped, and a Nothing value throws on Length.
                While i < Value.Length AndAlso i < 25
                    ' Takes five characters or what is left: for a 12-character value, i runs 0,
                    ' 5, 10 and the chunks are 5, 5 and 2 long.
                    Dim textToInsert As Integer = If(i + 5 > Value.Length, Value.Length - i, 5)
                    ' i is a multiple of 5, so i / 5 is whole: i = 20 fills segment 4
                    ' left-to-right and segment 0 right-to-left.
                    If MyBase.RightToLeft = Windows.Forms.RightToLeft.No Then allTextBoxes(CInt(i / 5)).Text = Value.Substring(i, textToInsert) Else allTextBoxes(CInt(4 - (i / 5))).Text = Value.Substring(i, textToInsert)
                    i += 5
                End While
            End Set
        End Property

        Private Sub ClearAllTextBoxes()
            ' Clearing raises TextChanged, but a length of zero never triggers MoveOn's focus
            ' change.
            For Each box As FilteredTextBox In allTextBoxes
                box.Text = String.Empty
            Next
        End Sub

    End Class
End Namespace
