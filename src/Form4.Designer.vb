<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form4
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form4))
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.СпрятатьToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ОбновитьСтраницуToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.НазадToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ВпередToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ФункцииToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AntiBossToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ВключитьToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ОтключитьOffToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ТекущаяСсылкаToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ЗакрытьToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser1.Location = New System.Drawing.Point(0, 24)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.ScriptErrorsSuppressed = True
        Me.WebBrowser1.Size = New System.Drawing.Size(884, 543)
        Me.WebBrowser1.TabIndex = 0
        Me.WebBrowser1.Url = New System.Uri("http://odnoklassniki.ru", System.UriKind.Absolute)
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.СпрятатьToolStripMenuItem, Me.ОбновитьСтраницуToolStripMenuItem, Me.НазадToolStripMenuItem, Me.ToolStripMenuItem1, Me.ВпередToolStripMenuItem, Me.ФункцииToolStripMenuItem, Me.ЗакрытьToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(884, 24)
        Me.MenuStrip1.TabIndex = 1
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'СпрятатьToolStripMenuItem
        '
        Me.СпрятатьToolStripMenuItem.Name = "СпрятатьToolStripMenuItem"
        Me.СпрятатьToolStripMenuItem.Size = New System.Drawing.Size(68, 20)
        Me.СпрятатьToolStripMenuItem.Text = "Спрятать"
        '
        'ОбновитьСтраницуToolStripMenuItem
        '
        Me.ОбновитьСтраницуToolStripMenuItem.Image = CType(resources.GetObject("ОбновитьСтраницуToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ОбновитьСтраницуToolStripMenuItem.Name = "ОбновитьСтраницуToolStripMenuItem"
        Me.ОбновитьСтраницуToolStripMenuItem.Size = New System.Drawing.Size(28, 20)
        '
        'НазадToolStripMenuItem
        '
        Me.НазадToolStripMenuItem.Image = CType(resources.GetObject("НазадToolStripMenuItem.Image"), System.Drawing.Image)
        Me.НазадToolStripMenuItem.Name = "НазадToolStripMenuItem"
        Me.НазадToolStripMenuItem.Size = New System.Drawing.Size(28, 20)
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(23, 20)
        Me.ToolStripMenuItem1.Text = "-"
        '
        'ВпередToolStripMenuItem
        '
        Me.ВпередToolStripMenuItem.Image = CType(resources.GetObject("ВпередToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ВпередToolStripMenuItem.Name = "ВпередToolStripMenuItem"
        Me.ВпередToolStripMenuItem.Size = New System.Drawing.Size(28, 20)
        '
        'ФункцииToolStripMenuItem
        '
        Me.ФункцииToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AntiBossToolStripMenuItem, Me.ТекущаяСсылкаToolStripMenuItem})
        Me.ФункцииToolStripMenuItem.Name = "ФункцииToolStripMenuItem"
        Me.ФункцииToolStripMenuItem.Size = New System.Drawing.Size(63, 20)
        Me.ФункцииToolStripMenuItem.Text = "Функции"
        '
        'AntiBossToolStripMenuItem
        '
        Me.AntiBossToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ВключитьToolStripMenuItem, Me.ОтключитьOffToolStripMenuItem})
        Me.AntiBossToolStripMenuItem.Name = "AntiBossToolStripMenuItem"
        Me.AntiBossToolStripMenuItem.Size = New System.Drawing.Size(188, 22)
        Me.AntiBossToolStripMenuItem.Text = "AntiBoss"
        '
        'ВключитьToolStripMenuItem
        '
        Me.ВключитьToolStripMenuItem.Name = "ВключитьToolStripMenuItem"
        Me.ВключитьToolStripMenuItem.Size = New System.Drawing.Size(144, 22)
        Me.ВключитьToolStripMenuItem.Text = "Включить"
        '
        'ОтключитьOffToolStripMenuItem
        '
        Me.ОтключитьOffToolStripMenuItem.Name = "ОтключитьOffToolStripMenuItem"
        Me.ОтключитьOffToolStripMenuItem.Size = New System.Drawing.Size(144, 22)
        Me.ОтключитьOffToolStripMenuItem.Text = "Отключить"
        '
        'ТекущаяСсылкаToolStripMenuItem
        '
        Me.ТекущаяСсылкаToolStripMenuItem.Name = "ТекущаяСсылкаToolStripMenuItem"
        Me.ТекущаяСсылкаToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F4
        Me.ТекущаяСсылкаToolStripMenuItem.Size = New System.Drawing.Size(188, 22)
        Me.ТекущаяСсылкаToolStripMenuItem.Text = "Текущая ссылка"
        '
        'ЗакрытьToolStripMenuItem
        '
        Me.ЗакрытьToolStripMenuItem.Image = CType(resources.GetObject("ЗакрытьToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ЗакрытьToolStripMenuItem.Name = "ЗакрытьToolStripMenuItem"
        Me.ЗакрытьToolStripMenuItem.Size = New System.Drawing.Size(28, 20)
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label1.Location = New System.Drawing.Point(277, 286)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(279, 22)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Загрузка AntiBoss... Ждите..."
        Me.Label1.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label2.Location = New System.Drawing.Point(277, 308)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(309, 22)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Завершение работы AntiBoss..."
        Me.Label2.Visible = False
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ProgressBar1.Location = New System.Drawing.Point(0, 555)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(884, 12)
        Me.ProgressBar1.TabIndex = 5
        '
        'Panel1
        '
        Me.Panel1.Location = New System.Drawing.Point(0, 24)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(868, 101)
        Me.Panel1.TabIndex = 6
        Me.Panel1.Visible = False
        '
        'Form4
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(884, 567)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.WebBrowser1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form4"
        Me.Text = "Odnolassniki.ru (Online)"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents СпрятатьToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents НазадToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ВпередToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ОбновитьСтраницуToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ЗакрытьToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ФункцииToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AntiBossToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ВключитьToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ОтключитьOffToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ТекущаяСсылкаToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
End Class
