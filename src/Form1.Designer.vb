<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TrackBarParagraphs = New System.Windows.Forms.TrackBar()
        Me.TrackBarWords = New System.Windows.Forms.TrackBar()
        Me.LabelParagraphsValue = New System.Windows.Forms.Label()
        Me.LabelWordsValue = New System.Windows.Forms.Label()
        Me.ComboBoxTags = New System.Windows.Forms.ComboBox()
        Me.ComboBoxInclude = New System.Windows.Forms.ComboBox()
        Me.ButtonGenerate = New System.Windows.Forms.Button()
        Me.TextBoxOutput = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        CType(Me.TrackBarParagraphs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarWords, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TrackBarParagraphs
        '
        Me.TrackBarParagraphs.Location = New System.Drawing.Point(12, 32)
        Me.TrackBarParagraphs.Name = "TrackBarParagraphs"
        Me.TrackBarParagraphs.Size = New System.Drawing.Size(876, 56)
        Me.TrackBarParagraphs.TabIndex = 0
        '
        'TrackBarWords
        '
        Me.TrackBarWords.Location = New System.Drawing.Point(12, 135)
        Me.TrackBarWords.Name = "TrackBarWords"
        Me.TrackBarWords.Size = New System.Drawing.Size(876, 56)
        Me.TrackBarWords.TabIndex = 1
        '
        'LabelParagraphsValue
        '
        Me.LabelParagraphsValue.AutoSize = True
        Me.LabelParagraphsValue.Location = New System.Drawing.Point(12, 68)
        Me.LabelParagraphsValue.Name = "LabelParagraphsValue"
        Me.LabelParagraphsValue.Size = New System.Drawing.Size(153, 20)
        Me.LabelParagraphsValue.TabIndex = 2
        Me.LabelParagraphsValue.Text = "Paragraphs Value"
        '
        'LabelWordsValue
        '
        Me.LabelWordsValue.AutoSize = True
        Me.LabelWordsValue.Location = New System.Drawing.Point(12, 171)
        Me.LabelWordsValue.Name = "LabelWordsValue"
        Me.LabelWordsValue.Size = New System.Drawing.Size(108, 20)
        Me.LabelWordsValue.TabIndex = 3
        Me.LabelWordsValue.Text = "Words Value"
        '
        'ComboBoxTags
        '
        Me.ComboBoxTags.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxTags.FormattingEnabled = True
        Me.ComboBoxTags.Location = New System.Drawing.Point(16, 240)
        Me.ComboBoxTags.Name = "ComboBoxTags"
        Me.ComboBoxTags.Size = New System.Drawing.Size(121, 28)
        Me.ComboBoxTags.TabIndex = 4
        '
        'ComboBoxInclude
        '
        Me.ComboBoxInclude.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxInclude.FormattingEnabled = True
        Me.ComboBoxInclude.Location = New System.Drawing.Point(167, 240)
        Me.ComboBoxInclude.Name = "ComboBoxInclude"
        Me.ComboBoxInclude.Size = New System.Drawing.Size(121, 28)
        Me.ComboBoxInclude.TabIndex = 5
        '
        'ButtonGenerate
        '
        Me.ButtonGenerate.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ButtonGenerate.BackColor = System.Drawing.Color.Green
        Me.ButtonGenerate.ForeColor = System.Drawing.Color.White
        Me.ButtonGenerate.Location = New System.Drawing.Point(12, 274)
        Me.ButtonGenerate.Name = "ButtonGenerate"
        Me.ButtonGenerate.Size = New System.Drawing.Size(872, 30)
        Me.ButtonGenerate.TabIndex = 6
        Me.ButtonGenerate.Text = "Generate Lorem Ipsum"
        Me.ButtonGenerate.UseVisualStyleBackColor = False
        '
        'TextBoxOutput
        '
        Me.TextBoxOutput.Location = New System.Drawing.Point(12, 310)
        Me.TextBoxOutput.Multiline = True
        Me.TextBoxOutput.Name = "TextBoxOutput"
        Me.TextBoxOutput.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBoxOutput.Size = New System.Drawing.Size(872, 412)
        Me.TextBoxOutput.TabIndex = 7
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(108, 20)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "Paragraphs:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 112)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(189, 20)
        Me.Label2.TabIndex = 9
        Me.Label2.Text = "Words per Paragraph:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 217)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(45, 20)
        Me.Label3.TabIndex = 10
        Me.Label3.Text = "Tag:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(163, 217)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(126, 20)
        Me.Label4.TabIndex = 11
        Me.Label4.Text = "Include HTML:"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(900, 734)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBoxOutput)
        Me.Controls.Add(Me.ButtonGenerate)
        Me.Controls.Add(Me.ComboBoxInclude)
        Me.Controls.Add(Me.ComboBoxTags)
        Me.Controls.Add(Me.LabelWordsValue)
        Me.Controls.Add(Me.LabelParagraphsValue)
        Me.Controls.Add(Me.TrackBarWords)
        Me.Controls.Add(Me.TrackBarParagraphs)
        Me.Font = New System.Drawing.Font("Consolas", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Lorem Ipsum Generator 0.01"
        CType(Me.TrackBarParagraphs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarWords, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents TrackBarParagraphs As TrackBar
    Friend WithEvents TrackBarWords As TrackBar
    Friend WithEvents LabelParagraphsValue As Label
    Friend WithEvents LabelWordsValue As Label
    Friend WithEvents ComboBoxTags As ComboBox
    Friend WithEvents ComboBoxInclude As ComboBox
    Friend WithEvents ButtonGenerate As Button
    Friend WithEvents TextBoxOutput As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
End Class
