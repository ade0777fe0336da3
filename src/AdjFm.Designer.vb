<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AdjFm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AdjFm))
        Me.Answer = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Quit = New System.Windows.Forms.Button()
        Me.MenuBtn = New System.Windows.Forms.Button()
        Me.YY1 = New System.Windows.Forms.TextBox()
        Me.MM1 = New System.Windows.Forms.ComboBox()
        Me.DD1 = New System.Windows.Forms.ComboBox()
        Me.Find = New System.Windows.Forms.Button()
        Me.DayAdj = New System.Windows.Forms.TextBox()
        Me.WkAdj = New System.Windows.Forms.TextBox()
        Me.AdjSign = New System.Windows.Forms.ComboBox()
        Me.DD2 = New System.Windows.Forms.TextBox()
        Me.MM2 = New System.Windows.Forms.TextBox()
        Me.YY2 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Answer
        '
        Me.Answer.Location = New System.Drawing.Point(49, 191)
        Me.Answer.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Answer.Multiline = True
        Me.Answer.Name = "Answer"
        Me.Answer.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Answer.Size = New System.Drawing.Size(369, 45)
        Me.Answer.TabIndex = 36
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(337, 25)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(38, 17)
        Me.Label4.TabIndex = 30
        Me.Label4.Text = "Year"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(249, 25)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(47, 17)
        Me.Label3.TabIndex = 31
        Me.Label3.Text = "Month"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(164, 25)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(38, 17)
        Me.Label2.TabIndex = 32
        Me.Label2.Text = "Date"
        '
        'Quit
        '
        Me.Quit.Location = New System.Drawing.Point(295, 256)
        Me.Quit.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Quit.Name = "Quit"
        Me.Quit.Size = New System.Drawing.Size(100, 31)
        Me.Quit.TabIndex = 29
        Me.Quit.Text = "Quit"
        Me.Quit.UseVisualStyleBackColor = True
        '
        'MenuBtn
        '
        Me.MenuBtn.Location = New System.Drawing.Point(168, 256)
        Me.MenuBtn.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.MenuBtn.Name = "MenuBtn"
        Me.MenuBtn.Size = New System.Drawing.Size(100, 31)
        Me.MenuBtn.TabIndex = 28
        Me.MenuBtn.Text = "Menu"
        Me.MenuBtn.UseVisualStyleBackColor = True
        '
        'YY1
        '
        Me.YY1.Location = New System.Drawing.Point(341, 55)
        Me.YY1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.YY1.Name = "YY1"
        Me.YY1.Size = New System.Drawing.Size(79, 22)
        Me.YY1.TabIndex = 27
        '
        'MM1
        '
        Me.MM1.FormattingEnabled = True
        Me.MM1.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12"})
        Me.MM1.Location = New System.Drawing.Point(253, 55)
        Me.MM1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.MM1.Name = "MM1"
        Me.MM1.Size = New System.Drawing.Size(65, 24)
        Me.MM1.TabIndex = 26
        '
        'DD1
        '
        Me.DD1.FormattingEnabled = True
        Me.DD1.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31"})
        Me.DD1.Location = New System.Drawing.Point(168, 55)
        Me.DD1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.DD1.Name = "DD1"
        Me.DD1.Size = New System.Drawing.Size(65, 24)
        Me.DD1.TabIndex = 25
        '
        'Find
        '
        Me.Find.Location = New System.Drawing.Point(48, 256)
        Me.Find.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Find.Name = "Find"
        Me.Find.Size = New System.Drawing.Size(100, 31)
        Me.Find.TabIndex = 24
        Me.Find.Text = "Find"
        Me.Find.UseVisualStyleBackColor = True
        '
        'DayAdj
        '
        Me.DayAdj.Location = New System.Drawing.Point(295, 103)
        Me.DayAdj.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.DayAdj.Name = "DayAdj"
        Me.DayAdj.Size = New System.Drawing.Size(79, 22)
        Me.DayAdj.TabIndex = 27
        '
        'WkAdj
        '
        Me.WkAdj.Location = New System.Drawing.Point(116, 103)
        Me.WkAdj.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.WkAdj.Name = "WkAdj"
        Me.WkAdj.Size = New System.Drawing.Size(79, 22)
        Me.WkAdj.TabIndex = 27
        '
        'AdjSign
        '
        Me.AdjSign.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AdjSign.FormattingEnabled = True
        Me.AdjSign.Items.AddRange(New Object() {"+", "-"})
        Me.AdjSign.Location = New System.Drawing.Point(32, 103)
        Me.AdjSign.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.AdjSign.Name = "AdjSign"
        Me.AdjSign.Size = New System.Drawing.Size(65, 28)
        Me.AdjSign.TabIndex = 25
        '
        'DD2
        '
        Me.DD2.Location = New System.Drawing.Point(168, 151)
        Me.DD2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.DD2.Name = "DD2"
        Me.DD2.Size = New System.Drawing.Size(65, 22)
        Me.DD2.TabIndex = 27
        '
        'MM2
        '
        Me.MM2.Location = New System.Drawing.Point(253, 151)
        Me.MM2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.MM2.Name = "MM2"
        Me.MM2.Size = New System.Drawing.Size(65, 22)
        Me.MM2.TabIndex = 27
        '
        'YY2
        '
        Me.YY2.Location = New System.Drawing.Point(340, 151)
        Me.YY2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.YY2.Name = "YY2"
        Me.YY2.Size = New System.Drawing.Size(79, 22)
        Me.YY2.TabIndex = 27
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(204, 107)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(79, 17)
        Me.Label1.TabIndex = 37
        Me.Label1.Text = "weeks and "
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(383, 107)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(38, 17)
        Me.Label5.TabIndex = 38
        Me.Label5.Text = "days"
        '
        'AdjFm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(459, 358)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Answer)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Quit)
        Me.Controls.Add(Me.MenuBtn)
        Me.Controls.Add(Me.WkAdj)
        Me.Controls.Add(Me.YY2)
        Me.Controls.Add(Me.MM2)
        Me.Controls.Add(Me.DD2)
        Me.Controls.Add(Me.DayAdj)
        Me.Controls.Add(Me.YY1)
        Me.Controls.Add(Me.MM1)
        Me.Controls.Add(Me.AdjSign)
        Me.Controls.Add(Me.DD1)
        Me.Controls.Add(Me.Find)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Name = "AdjFm"
        Me.Text = "Adjust"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Answer As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Quit As Button
    Friend WithEvents MenuBtn As Button
    Friend WithEvents YY1 As TextBox
    Friend WithEvents MM1 As ComboBox
    Friend WithEvents DD1 As ComboBox
    Friend WithEvents Find As Button
    Friend WithEvents DayAdj As TextBox
    Friend WithEvents WkAdj As TextBox
    Friend WithEvents AdjSign As ComboBox
    Friend WithEvents DD2 As TextBox
    Friend WithEvents MM2 As TextBox
    Friend WithEvents YY2 As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Label5 As Label
End Class
