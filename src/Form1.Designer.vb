<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Форма переопределяет dispose для очистки списка компонентов.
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

    'Является обязательной для конструктора форм Windows Forms
    Private components As System.ComponentModel.IContainer

    'Примечание: следующая процедура является обязательной для конструктора форм Windows Forms
    'Для ее изменения используйте конструктор форм Windows Form.  
    'Не изменяйте ее в редакторе исходного кода.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.bmi = New System.Windows.Forms.NumericUpDown
        Me.blood = New System.Windows.Forms.NumericUpDown
        Me.hb0 = New System.Windows.Forms.NumericUpDown
        Me.fix = New System.Windows.Forms.CheckBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.hb1 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.hb3 = New System.Windows.Forms.Label
        Me.sex = New System.Windows.Forms.CheckBox
        CType(Me.bmi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.blood, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.hb0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'bmi
        '
        Me.bmi.DecimalPlaces = 1
        Me.bmi.Location = New System.Drawing.Point(230, 38)
        Me.bmi.Name = "bmi"
        Me.bmi.Size = New System.Drawing.Size(120, 20)
        Me.bmi.TabIndex = 1
        Me.bmi.Value = New Decimal(New Integer() {25, 0, 0, 0})
        '
        'blood
        '
        Me.blood.Location = New System.Drawing.Point(230, 64)
        Me.blood.Maximum = New Decimal(New Integer() {2000, 0, 0, 0})
        Me.blood.Name = "blood"
        Me.blood.Size = New System.Drawing.Size(120, 20)
        Me.blood.TabIndex = 2
        '
        'hb0
        '
        Me.hb0.Location = New System.Drawing.Point(230, 12)
        Me.hb0.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.hb0.Name = "hb0"
        Me.hb0.Size = New System.Drawing.Size(120, 20)
        Me.hb0.TabIndex = 0
        Me.hb0.Value = New Decimal(New Integer() {120, 0, 0, 0})
        '
        'fix
        '
        Me.fix.AutoSize = True
        Me.fix.Location = New System.Drawing.Point(36, 92)
        Me.fix.Name = "fix"
        Me.fix.Size = New System.Drawing.Size(200, 17)
        Me.fix.TabIndex = 3
        Me.fix.Text = "Имплант безцементной фиксации"
        Me.fix.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(33, 14)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(191, 13)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Гемоглобин накануне операции, г/л"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(33, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(81, 13)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "ИМТ пациента"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(33, 66)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(111, 13)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Объем эрмассы, мл"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(35, 129)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(151, 13)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Гемоглобин в 1-е сутки, г/л:"
        '
        'hb1
        '
        Me.hb1.AutoSize = True
        Me.hb1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.hb1.Location = New System.Drawing.Point(201, 125)
        Me.hb1.Name = "hb1"
        Me.hb1.Size = New System.Drawing.Size(63, 20)
        Me.hb1.TabIndex = 8
        Me.hb1.Text = "Label5"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(35, 155)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(151, 13)
        Me.Label7.TabIndex = 9
        Me.Label7.Text = "Гемоглобин в 5-е сутки, г/л:"
        '
        'hb3
        '
        Me.hb3.AutoSize = True
        Me.hb3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.hb3.Location = New System.Drawing.Point(201, 151)
        Me.hb3.Name = "hb3"
        Me.hb3.Size = New System.Drawing.Size(63, 20)
        Me.hb3.TabIndex = 10
        Me.hb3.Text = "Label6"
        '
        'sex
        '
        Me.sex.AutoSize = True
        Me.sex.Location = New System.Drawing.Point(242, 92)
        Me.sex.Name = "sex"
        Me.sex.Size = New System.Drawing.Size(71, 17)
        Me.sex.TabIndex = 11
        Me.sex.Text = "Мужчина"
        Me.sex.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(390, 184)
        Me.Controls.Add(Me.sex)
        Me.Controls.Add(Me.hb3)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.hb1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.fix)
        Me.Controls.Add(Me.hb0)
        Me.Controls.Add(Me.blood)
        Me.Controls.Add(Me.bmi)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.Text = "Анемия после замены тазобедренного сустава"
        CType(Me.bmi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.blood, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.hb0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents bmi As System.Windows.Forms.NumericUpDown
    Friend WithEvents blood As System.Windows.Forms.NumericUpDown
    Friend WithEvents hb0 As System.Windows.Forms.NumericUpDown
    Friend WithEvents fix As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents hb1 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents hb3 As System.Windows.Forms.Label
    Friend WithEvents sex As System.Windows.Forms.CheckBox

End Class
