<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DayFm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DayFm))
        Me.Find = New System.Windows.Forms.Button()
        Me.DD = New System.Windows.Forms.ComboBox()
        Me.MM = New System.Windows.Forms.ComboBox()
        Me.YY = New System.Windows.Forms.TextBox()
        Me.Day = New System.Windows.Forms.TextBox()
        Me.Answer = New System.Windows.Forms.Label()
        Me.MenuBtn = New System.Windows.Forms.Button()
        Me.Quit = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Find
        '
        Me.Find.Location = New System.Drawing.Point(49, 256)
        Me.Find.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Find.Name = "Find"
        Me.Find.Size = New System.Drawing.Size(100, 31)
        Me.Find.TabIndex = 0
        Me.Find.Text = "Find"
        Me.Find.UseVisualStyleBackColor = True
        '
        'DD
        '
        Me.DD.FormattingEnabled = True
        Me.DD.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31"})
        Me.DD.Location = New System.Drawing.Point(169, 55)
        Me.DD.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.DD.Name = "DD"
        Me.DD.Size = New System.Drawing.Size(65, 24)
        Me.DD.TabIndex = 1
        '
        'MM
        '
        Me.MM.FormattingEnabled = True
        Me.MM.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12"})
        Me.MM.Location = New System.Drawing.Point(255, 55)
        Me.MM.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.MM.Name = "MM"
        Me.MM.Size = New System.Drawing.Size(65, 24)
        Me.MM.TabIndex = 2
        '
        'YY
        '
        Me.YY.Location = New System.Drawing.Point(343, 55)
        Me.YY.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.YY.Name = "YY"
        Me.YY.Size = New System.Drawing.Size(79, 22)
        Me.YY.TabIndex = 3
        '
        'Day
        '
        Me.Day.BackColor = System.Drawing.SystemColors.Window
        Me.Day.Location = New System.Drawing.Point(47, 55)
        Me.Day.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Day.Name = "Day"
        Me.Day.Size = New System.Drawing.Size(99, 22)
        Me.Day.TabIndex = 4
        '
        'Answer
        '
        Me.Answer.AutoSize = True
        Me.Answer.Location = New System.Drawing.Point(64, 139)
        Me.Answer.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Answer.Name = "Answer"
        Me.Answer.Size = New System.Drawing.Size(54, 17)
        Me.Answer.TabIndex = 5
        Me.Answer.Text = "Answer"
        '
        'MenuBtn
        '
        Me.MenuBtn.Location = New System.Drawing.Point(169, 256)
        Me.MenuBtn.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.MenuBtn.Name = "MenuBtn"
        Me.MenuBtn.Size = New System.Drawing.Size(100, 31)
        Me.MenuBtn.TabIndex = 6
        Me.MenuBtn.Text = "Menu"
        Me.MenuBtn.UseVisualStyleBackColor = True
        '
        'Quit
        '
        Me.Quit.Location = New System.Drawing.Point(296, 256)
        Me.Quit.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Quit.Name = "Quit"
        Me.Quit.Size = New System.Drawing.Size(100, 31)
        Me.Quit.TabIndex = 7
        Me.Quit.Text = "Quit"
        Me.Quit.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(47, 25)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(33, 17)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "Day"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(165, 25)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(38, 17)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "Date"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(251, 25)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(47, 17)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "Month"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(339, 25)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(38, 17)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "Year"
        '
        'DayFm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(459, 358)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Quit)
        Me.Controls.Add(Me.MenuBtn)
        Me.Controls.Add(Me.Answer)
        Me.Controls.Add(Me.Day)
        Me.Controls.Add(Me.YY)
        Me.Controls.Add(Me.MM)
        Me.Controls.Add(Me.DD)
        Me.Controls.Add(Me.Find)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Name = "DayFm"
        Me.Text = "Day"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Find As System.Windows.Forms.Button
    Friend WithEvents DD As System.Windows.Forms.ComboBox
    Friend WithEvents MM As System.Windows.Forms.ComboBox
    Friend WithEvents YY As System.Windows.Forms.TextBox
    Friend WithEvents Day As System.Windows.Forms.TextBox
    Friend WithEvents Answer As System.Windows.Forms.Label
    Friend WithEvents MenuBtn As System.Windows.Forms.Button
    Friend WithEvents Quit As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
End Class
