<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MenuFm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MenuFm))
        Me.Quit = New System.Windows.Forms.Button()
        Me.FindDay = New System.Windows.Forms.Button()
        Me.FindDate = New System.Windows.Forms.Button()
        Me.FindMonth = New System.Windows.Forms.Button()
        Me.FindYear = New System.Windows.Forms.Button()
        Me.Compare = New System.Windows.Forms.Button()
        Me.Adjust = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Quit
        '
        Me.Quit.Location = New System.Drawing.Point(153, 359)
        Me.Quit.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Quit.Name = "Quit"
        Me.Quit.Size = New System.Drawing.Size(107, 37)
        Me.Quit.TabIndex = 0
        Me.Quit.Text = "Quit"
        Me.Quit.UseVisualStyleBackColor = True
        '
        'FindDay
        '
        Me.FindDay.Location = New System.Drawing.Point(16, 27)
        Me.FindDay.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.FindDay.Name = "FindDay"
        Me.FindDay.Size = New System.Drawing.Size(107, 37)
        Me.FindDay.TabIndex = 1
        Me.FindDay.Text = "Find Day"
        Me.FindDay.UseVisualStyleBackColor = True
        '
        'FindDate
        '
        Me.FindDate.Location = New System.Drawing.Point(16, 84)
        Me.FindDate.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.FindDate.Name = "FindDate"
        Me.FindDate.Size = New System.Drawing.Size(107, 37)
        Me.FindDate.TabIndex = 2
        Me.FindDate.Text = "FindDate"
        Me.FindDate.UseVisualStyleBackColor = True
        '
        'FindMonth
        '
        Me.FindMonth.Location = New System.Drawing.Point(16, 142)
        Me.FindMonth.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.FindMonth.Name = "FindMonth"
        Me.FindMonth.Size = New System.Drawing.Size(107, 37)
        Me.FindMonth.TabIndex = 3
        Me.FindMonth.Text = "Find Month"
        Me.FindMonth.UseVisualStyleBackColor = True
        '
        'FindYear
        '
        Me.FindYear.Location = New System.Drawing.Point(16, 197)
        Me.FindYear.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.FindYear.Name = "FindYear"
        Me.FindYear.Size = New System.Drawing.Size(107, 37)
        Me.FindYear.TabIndex = 4
        Me.FindYear.Text = "Find Year"
        Me.FindYear.UseVisualStyleBackColor = True
        '
        'Compare
        '
        Me.Compare.Location = New System.Drawing.Point(16, 252)
        Me.Compare.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Compare.Name = "Compare"
        Me.Compare.Size = New System.Drawing.Size(107, 37)
        Me.Compare.TabIndex = 5
        Me.Compare.Text = "Compare"
        Me.Compare.UseVisualStyleBackColor = True
        '
        'Adjust
        '
        Me.Adjust.Location = New System.Drawing.Point(16, 310)
        Me.Adjust.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Adjust.Name = "Adjust"
        Me.Adjust.Size = New System.Drawing.Size(107, 37)
        Me.Adjust.TabIndex = 6
        Me.Adjust.Text = "Adjust"
        Me.Adjust.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(147, 36)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(212, 17)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "Given the Date, Month and Year"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(147, 86)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(203, 39)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "Given the Day of the Week, the Month and the Year"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(147, 139)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(203, 39)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "Given the Day of the Week, the Date and the Year"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(147, 194)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(203, 39)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "Given the Day of the Week, the Date the month"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(147, 250)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(203, 39)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "Compare two dates to find the difference in Days or in Weeks and Days"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(147, 308)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(203, 39)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "Given a start date and an adjustment in Days or Weeks and Days"
        '
        'MenuFm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(379, 411)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Adjust)
        Me.Controls.Add(Me.Compare)
        Me.Controls.Add(Me.FindYear)
        Me.Controls.Add(Me.FindMonth)
        Me.Controls.Add(Me.FindDate)
        Me.Controls.Add(Me.FindDay)
        Me.Controls.Add(Me.Quit)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Name = "MenuFm"
        Me.Text = "Date Master - Menu"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Quit As Button
    Friend WithEvents FindDay As Button
    Friend WithEvents FindDate As Button
    Friend WithEvents FindMonth As Button
    Friend WithEvents FindYear As Button
    Friend WithEvents Compare As Button
    Friend WithEvents Adjust As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label6 As Label
End Class
