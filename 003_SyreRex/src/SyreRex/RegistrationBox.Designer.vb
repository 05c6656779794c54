Namespace SyreRex
    Partial Class RegistrationBox
        Inherits System.Windows.Forms.UserControl

        'UserControl überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
        <System.Diagnostics.DebuggerNonUserCode()> _
        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            Try
                If disposing AndAlso components IsNot Nothing Then
                    components.Dispose()
                End If
            Finally
                MyBase.Dispose(disposing)
            End Try
        End Sub

        'Wird vom Windows Form-Designer benötigt.
        Private components As System.ComponentModel.IContainer

        'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
        'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
        'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
        <System.Diagnostics.DebuggerStepThrough()> _
        Private Sub InitializeComponent()
            Me.SeparatorLabel1 = New System.Windows.Forms.Label
            Me.SeparatorLabel2 = New System.Windows.Forms.Label
            Me.SeparatorLabel3 = New System.Windows.Forms.Label
            Me.SeparatorLabel4 = New System.Windows.Forms.Label
            Me.FirstSegment = New FilteredTextBox
            Me.SecondSegment = New FilteredTextBox
            Me.ThirdSegment = New FilteredTextBox
            Me.FourthSegment = New FilteredTextBox
            Me.FifthSegment = New FilteredTextBox
            Me.SuspendLayout()
            '
            'SeparatorLabel1
            '
            Me.SeparatorLabel1.AutoSize = True
            Me.SeparatorLabel1.Location = New System.Drawing.Point(56, 4)
            Me.SeparatorLabel1.Name = "Label1"
            Me.SeparatorLabel1.Size = New System.Drawing.Size(10, 13)
            Me.SeparatorLabel1.TabIndex = 1
            Me.SeparatorLabel1.Text = "-"
            '
            'SeparatorLabel2
            '
            Me.SeparatorLabel2.AutoSize = True
            Me.SeparatorLabel2.Location = New System.Drawing.Point(120, 4)
            Me.SeparatorLabel2.Name = "Label2"
            Me.SeparatorLabel2.Size = New System.Drawing.Size(10, 13)
            Me.SeparatorLabel2.TabIndex = 3
            Me.SeparatorLabel2.Text = "-"
            '
            'SeparatorLabel3
            '
            Me.SeparatorLabel3.AutoSize = True
            Me.SeparatorLabel3.Location = New System.Drawing.Point(184, 4)
            Me.SeparatorLabel3.Name = "Label3"
            Me.SeparatorLabel3.Size = New System.Drawing.Size(10, 13)
            Me.SeparatorLabel3.TabIndex = 5
            Me.SeparatorLabel3.Text = "-"
            '
            'SeparatorLabel4
            '
            Me.SeparatorLabel4.AutoSize = True
            Me.SeparatorLabel4.Location = New System.Drawing.Point(248, 4)
            Me.SeparatorLabel4.Name = "Label4"
            Me.SeparatorLabel4.Size = New System.Drawing.Size(10, 13)
            Me.SeparatorLabel4.TabIndex = 7
            Me.SeparatorLabel4.Text = "-"
            '
            'FirstSegment
            '
            Me.FirstSegment.CharacterSetToUse = FilteredTextBox.CharacterSet.All
            Me.FirstSegment.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.FirstSegment.Location = New System.Drawing.Point(0, 0)
            Me.FirstSegment.MaxLength = 5
            Me.FirstSegment.Name = "FilteredTextBox1"
            Me.FirstSegment.Size = New System.Drawing.Size(56, 26)
            Me.FirstSegment.TabIndex = 8
            '
            'SecondSegment
            '
            Me.SecondSegment.CharacterSetToUse = FilteredTextBox.CharacterSet.All
            Me.SecondSegment.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.SecondSegment.Location = New System.Drawing.Point(64, 0)
            Me.SecondSegment.MaxLength = 5
            Me.SecondSegment.Name = "FilteredTextBox2"
            Me.SecondSegment.Size = New System.Drawing.Size(56, 26)
            Me.SecondSegment.TabIndex = 9
            '
            'ThirdSegment
            '
            Me.ThirdSegment.CharacterSetToUse = FilteredTextBox.CharacterSet.All
            Me.ThirdSegment.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.ThirdSegment.Location = New System.Drawing.Point(128, 0)
            Me.ThirdSegment.MaxLength = 5
            Me.ThirdSegment.Name = "FilteredTextBox3"
            Me.ThirdSegment.Size = New System.Drawing.Size(56, 26)
            Me.ThirdSegment.TabIndex = 10
            '
            'FourthSegment
            '
            Me.FourthSegment.CharacterSetToUse = FilteredTextBox.CharacterSet.All
            Me.FourthSegment.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.FourthSegment.Location = New System.Drawing.Point(192, 0)
            Me.FourthSegment.MaxLength = 5
            Me.FourthSegment.Name = "FilteredTextBox4"
            Me.FourthSegment.Size = New System.Drawing.Size(56, 26)
            Me.FourthSegment.TabIndex = 11
            '
            'FifthSegment
            '
            Me.FifthSegment.CharacterSetToUse = FilteredTextBox.CharacterSet.All
            Me.FifthSegment.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.FifthSegment.Location = New System.Drawing.Point(256, 0)
            Me.FifthSegment.MaxLength = 5
            Me.FifthSegment.Name = "FilteredTextBox5"
            Me.FifthSegment.Size = New System.Drawing.Size(56, 26)
            Me.FifthSegment.TabIndex = 12
            '
            'RegistrationBox
            '
            Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
            Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
            Me.Controls.Add(Me.FifthSegment)
            Me.Controls.Add(Me.FourthSegment)
            Me.Controls.Add(Me.ThirdSegment)
            Me.Controls.Add(Me.SecondSegment)
            Me.Controls.Add(Me.FirstSegment)
            Me.Controls.Add(Me.SeparatorLabel4)
            Me.Controls.Add(Me.SeparatorLabel3)
            Me.Controls.Add(Me.SeparatorLabel2)
            Me.Controls.Add(Me.SeparatorLabel1)
            Me.Font = New System.Drawing.Font("Tahoma", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Name = "RegistrationBox"
            Me.Size = New System.Drawing.Size(312, 26)
            Me.ResumeLayout(False)
            Me.PerformLayout()

        End Sub
        Friend WithEvents SeparatorLabel1 As System.Windows.Forms.Label
        Friend WithEvents SeparatorLabel2 As System.Windows.Forms.Label
        Friend WithEvents SeparatorLabel3 As System.Windows.Forms.Label
        Friend WithEvents SeparatorLabel4 As System.Windows.Forms.Label
        Friend WithEvents FirstSegment As FilteredTextBox
        Friend WithEvents SecondSegment As FilteredTextBox
        Friend WithEvents ThirdSegment As FilteredTextBox
        Friend WithEvents FourthSegment As FilteredTextBox
        Friend WithEvents FifthSegment As FilteredTextBox

    End Class
End Namespace
