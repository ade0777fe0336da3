<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CompFm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CompFm))
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Quit = New System.Windows.Forms.Button()
        Me.MenuBtn = New System.Windows.Forms.Button()
        Me.YY1 = New System.Windows.Forms.TextBox()
        Me.MM1 = New System.Windows.Forms.ComboBox()
        Me.DD1 = New System.Windows.Forms.ComboBox()
        Me.Find = New System.Windows.Forms.Button()
        Me.YY2 = New System.Windows.Forms.TextBox()
        Me.MM2 = New System.Windows.Forms.ComboBox()
        Me.DD2 = New System.Windows.Forms.ComboBox()
        Me.Answer = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(339, 25)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(38, 17)
        Me.Label4.TabIndex = 17
        Me.Label4.Text = "Year"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(251, 25)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(47, 17)
        Me.Label3.TabIndex = 18
        Me.Label3.Text = "Month"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(165, 25)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(38, 17)
        Me.Label2.TabIndex = 19
        Me.Label2.Text = "Date"
        '
        'Quit
        '
        Me.Quit.Location = New System.Drawing.Point(296, 256)
        Me.Quit.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Quit.Name = "Quit"
        Me.Quit.Size = New System.Drawing.Size(100, 31)
        Me.Quit.TabIndex = 16
        Me.Quit.Text = "Quit"
        Me.Quit.UseVisualStyleBackColor = True
        '
        'MenuBtn
        '
        Me.MenuBtn.Location = New System.Drawing.Point(169, 256)
        Me.MenuBtn.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.MenuBtn.Name = "MenuBtn"
        Me.MenuBtn.Size = New System.Drawing.Size(100, 31)
        Me.MenuBtn.TabIndex = 15
        Me.MenuBtn.Text = "Menu"
        Me.MenuBtn.UseVisualStyleBackColor = True
        '
        'YY1
        '
        Me.YY1.Location = New System.Drawing.Point(343, 55)
        Me.YY1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.YY1.Name = "YY1"
        Me.YY1.Size = New System.Drawing.Size(79, 22)
        Me.YY1.TabIndex = 12
        '
        'MM1
        '
        Me.MM1.FormattingEnabled = True
        Me.MM1.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12"})
        Me.MM1.Location = New System.Drawing.Point(255, 55)
        Me.MM1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.MM1.Name = "MM1"
        Me.MM1.Size = New System.Drawing.Size(65, 24)
        Me.MM1.TabIndex = 11
        '
        'DD1
        '
        Me.DD1.FormattingEnabled = True
        Me.DD1.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31"})
        Me.DD1.Location = New System.Drawing.Point(169, 55)
        Me.DD1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.DD1.Name = "DD1"
        Me.DD1.Size = New System.Drawing.Size(65, 24)
        Me.DD1.TabIndex = 10
        '
        'Find
        '
        Me.Find.Location = New System.Drawing.Point(49, 256)
        Me.Find.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Find.Name = "Find"
        Me.Find.Size = New System.Drawing.Size(100, 31)
        Me.Find.TabIndex = 9
        Me.Find.Text = "Find"
        Me.Find.UseVisualStyleBackColor = True
        '
        'YY2
        '
        Me.YY2.Location = New System.Drawing.Point(343, 103)
        Me.YY2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.YY2.Name = "YY2"
        Me.YY2.Size = New System.Drawing.Size(79, 22)
        Me.YY2.TabIndex = 22
        '
        'MM2
        '
        Me.MM2.FormattingEnabled = True
        Me.MM2.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12"})
        Me.MM2.Location = New System.Drawing.Point(255, 103)
        Me.MM2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.MM2.Name = "MM2"
        Me.MM2.Size = New System.Drawing.Size(65, 24)
        Me.MM2.TabIndex = 21
        '
        'DD2
        '
        Me.DD2.FormattingEnabled = True
        Me.DD2.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31"})
        Me.DD2.Location = New System.Drawing.Point(169, 103)
        Me.DD2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.DD2.Name = "DD2"
        Me.DD2.Size = New System.Drawing.Size(65, 24)
        Me.DD2.TabIndex = 20
        '
        'Answer
        '
        Me.Answer.Location = New System.Drawing.Point(51, 151)
        Me.Answer.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Answer.Multiline = True
        Me.Answer.Name = "Answer"
        Me.Answer.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Answer.Size = New System.Drawing.Size(369, 77)
        Me.Answer.TabIndex = 23
        '
        'CompFm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(459, 358)
        Me.Controls.Add(Me.Answer)
        Me.Controls.Add(Me.YY2)
        Me.Controls.Add(Me.MM2)
        Me.Controls.Add(Me.DD2)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Quit)
        Me.Controls.Add(Me.MenuBtn)
        Me.Controls.Add(Me.YY1)
        Me.Controls.Add(Me.MM1)
        Me.Controls.Add(Me.DD1)
        Me.Controls.Add(Me.Find)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Name = "CompFm"
        Me.Text = "Compare"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label4 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Quit As Button
    Friend WithEvents MenuBtn As Button
    Friend WithEvents YY1 As TextBox
    Friend WithEvents MM1 As ComboBox
    Friend WithEvents DD1 As ComboBox
    Friend WithEvents Find As Button
    Friend WithEvents YY2 As TextBox
    Friend WithEvents MM2 As ComboBox
    Friend WithEvents DD2 As ComboBox
    Friend WithEvents Answer As TextBox
End Class
