<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormStart
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    Friend WithEvents MainLayout As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents ContentLayout As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents FirstButton As System.Windows.Forms.Button
    Friend WithEvents SecondButton As System.Windows.Forms.Button
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents FooterLayout As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents FooterLabel As System.Windows.Forms.Label
    Friend WithEvents StatusLabel As System.Windows.Forms.Label
    Friend WithEvents LogoPicture As System.Windows.Forms.PictureBox
    Friend WithEvents IconPicture As System.Windows.Forms.PictureBox
    Friend WithEvents OptionsLayout As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OptionsLabel As System.Windows.Forms.Label
    Friend WithEvents ScoreLabel As System.Windows.Forms.Label
    Friend WithEvents TimeLabel As System.Windows.Forms.Label
    Friend WithEvents ChoicesLayout As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents ChoiceOne As System.Windows.Forms.RadioButton
    Friend WithEvents ChoiceTwo As System.Windows.Forms.RadioButton
    Friend WithEvents QuestionLabel As System.Windows.Forms.Label
    Friend WithEvents HintLabel As System.Windows.Forms.Label

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.MainLayout = New System.Windows.Forms.TableLayoutPanel()
        Me.ContentLayout = New System.Windows.Forms.TableLayoutPanel()
        Me.FirstButton = New System.Windows.Forms.Button()
        Me.SecondButton = New System.Windows.Forms.Button()
        Me.TitleLabel = New System.Windows.Forms.Label()
        Me.FooterLayout = New System.Windows.Forms.TableLayoutPanel()
        Me.FooterLabel = New System.Windows.Forms.Label()
        Me.StatusLabel = New System.Windows.Forms.Label()
        Me.LogoPicture = New System.Windows.Forms.PictureBox()
        Me.IconPicture = New System.Windows.Forms.PictureBox()
        Me.OptionsLayout = New System.Windows.Forms.TableLayoutPanel()
        Me.OptionsLabel = New System.Windows.Forms.Label()
        Me.ScoreLabel = New System.Windows.Forms.Label()
        Me.TimeLabel = New System.Windows.Forms.Label()
        Me.ChoicesLayout = New System.Windows.Forms.TableLayoutPanel()
        Me.ChoiceOne = New System.Windows.Forms.RadioButton()
        Me.ChoiceTwo = New System.Windows.Forms.RadioButton()
        Me.QuestionLabel = New System.Windows.Forms.Label()
        Me.HintLabel = New System.Windows.Forms.Label()
        Me.MainLayout.SuspendLayout()
        Me.ContentLayout.SuspendLayout()
        Me.FooterLayout.SuspendLayout()
        Me.OptionsLayout.SuspendLayout()
        Me.ChoicesLayout.SuspendLayout()
        Me.SuspendLayout()
        '
        'MainLayout
        '
        Me.MainLayout.AutoSize = True
        Me.MainLayout.ColumnCount = 1
        Me.MainLayout.Controls.Add(Me.TitleLabel, 0, 0)
        Me.MainLayout.Controls.Add(Me.ContentLayout, 0, 1)
        Me.MainLayout.Controls.Add(Me.FooterLayout, 0, 2)
        Me.MainLayout.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MainLayout.Name = "MainLayout"
        Me.MainLayout.RowCount = 3
        '
        'ContentLayout
        '
        Me.ContentLayout.AutoSize = True
        Me.ContentLayout.ColumnCount = 2
        Me.ContentLayout.Controls.Add(Me.LogoPicture, 0, 0)
        Me.ContentLayout.Controls.Add(Me.IconPicture, 1, 0)
        Me.ContentLayout.Controls.Add(Me.OptionsLayout, 0, 1)
        Me.ContentLayout.Controls.Add(Me.ChoicesLayout, 1, 1)
        Me.ContentLayout.Controls.Add(Me.FirstButton, 0, 2)
        Me.ContentLayout.Controls.Add(Me.SecondButton, 1, 2)
        Me.ContentLayout.Name = "ContentLayout"
        Me.ContentLayout.RowCount = 3
        '
        'FirstButton
        '
        Me.FirstButton.Name = "FirstButton"
        Me.FirstButton.Text = "First"
        '
        'SecondButton
        '
        Me.SecondButton.Name = "SecondButton"
        Me.SecondButton.Text = "Second"
        '
        'TitleLabel
        '
        Me.TitleLabel.AutoSize = True
        Me.TitleLabel.Name = "TitleLabel"
        Me.TitleLabel.Text = "Title"
        '
        'FooterLayout
        '
        Me.FooterLayout.AutoSize = True
        Me.FooterLayout.ColumnCount = 2
        Me.FooterLayout.Controls.Add(Me.FooterLabel, 0, 0)
        Me.FooterLayout.Controls.Add(Me.StatusLabel, 1, 0)
        Me.FooterLayout.Name = "FooterLayout"
        Me.FooterLayout.RowCount = 1
        '
        'FooterLabel
        '
        Me.FooterLabel.AutoSize = True
        Me.FooterLabel.Name = "FooterLabel"
        Me.FooterLabel.Text = "Footer"
        '
        'StatusLabel
        '
        Me.StatusLabel.AutoSize = True
        Me.StatusLabel.Name = "StatusLabel"
        Me.StatusLabel.Text = "Status"
        '
        'LogoPicture
        '
        Me.LogoPicture.Name = "LogoPicture"
        '
        'IconPicture
        '
        Me.IconPicture.Name = "IconPicture"
        '
        'OptionsLayout
        '
        Me.OptionsLayout.AutoSize = True
        Me.OptionsLayout.ColumnCount = 1
        Me.OptionsLayout.Controls.Add(Me.OptionsLabel, 0, 0)
        Me.OptionsLayout.Controls.Add(Me.ScoreLabel, 0, 1)
        Me.OptionsLayout.Controls.Add(Me.TimeLabel, 0, 2)
        Me.OptionsLayout.Name = "OptionsLayout"
        Me.OptionsLayout.RowCount = 3
        '
        'OptionsLabel
        '
        Me.OptionsLabel.AutoSize = True
        Me.OptionsLabel.Name = "OptionsLabel"
        Me.OptionsLabel.Text = "Options"
        '
        'ScoreLabel
        '
        Me.ScoreLabel.AutoSize = True
        Me.ScoreLabel.Name = "ScoreLabel"
        Me.ScoreLabel.Text = "Score"
        '
        'TimeLabel
        '
        Me.TimeLabel.AutoSize = True
        Me.TimeLabel.Name = "TimeLabel"
        Me.TimeLabel.Text = "Time"
        '
        'ChoicesLayout
        '
        Me.ChoicesLayout.AutoSize = True
        Me.ChoicesLayout.ColumnCount = 1
        Me.ChoicesLayout.Controls.Add(Me.QuestionLabel, 0, 0)
        Me.ChoicesLayout.Controls.Add(Me.ChoiceOne, 0, 1)
        Me.ChoicesLayout.Controls.Add(Me.ChoiceTwo, 0, 2)
        Me.ChoicesLayout.Controls.Add(Me.HintLabel, 0, 3)
        Me.ChoicesLayout.Name = "ChoicesLayout"
        Me.ChoicesLayout.RowCount = 4
        '
        'ChoiceOne
        '
        Me.ChoiceOne.AutoSize = True
        Me.ChoiceOne.Name = "ChoiceOne"
        Me.ChoiceOne.Text = "One"
        '
        'ChoiceTwo
        '
        Me.ChoiceTwo.AutoSize = True
        Me.ChoiceTwo.Name = "ChoiceTwo"
        Me.ChoiceTwo.Text = "Two"
        '
        'QuestionLabel
        '
        Me.QuestionLabel.AutoSize = True
        Me.QuestionLabel.Name = "QuestionLabel"
        Me.QuestionLabel.Text = "Question"
        '
        'HintLabel
        '
        Me.HintLabel.AutoSize = True
        Me.HintLabel.Name = "HintLabel"
        Me.HintLabel.Text = "Hint"
        '
        'FormStart
        '
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Controls.Add(Me.MainLayout)
        Me.Name = "FormStart"
        Me.Text = "DraveFen"
        Me.MainLayout.ResumeLayout(False)
        Me.MainLayout.PerformLayout()
        Me.ContentLayout.ResumeLayout(False)
        Me.ContentLayout.PerformLayout()
        Me.FooterLayout.ResumeLayout(False)
        Me.FooterLayout.PerformLayout()
        Me.OptionsLayout.ResumeLayout(False)
        Me.OptionsLayout.PerformLayout()
        Me.ChoicesLayout.ResumeLayout(False)
        Me.ChoicesLayout.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

End Class
