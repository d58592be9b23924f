<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form21
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'TextBox1
        '
        Me.TextBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox1.Multiline = True
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox1.Text = "Скрыть - убрать окно в трей, двойной щелчок по значку в трее возвращает его." & vbCrLf & "Обновить, Назад, Вперед - работа со страницей сайта." & vbCrLf & "Функции - статус, друзья, сообщения, аватары, ссылки по ID и поиск людей." & vbCrLf & "Функции - Настройки: уведомления о новых сообщениях, обновление страницы по таймеру, AntiBoss, вход через форму." & vbCrLf & "Одноклассники.ру и Радио онлайн открываются в отдельных окнах." & vbCrLf & "Меню значка в трее повторяет статусы, сообщения и уведомления."
        Me.TextBox1.Name = "TextBox1"
        '
        'Form21
        '
        Me.ClientSize = New System.Drawing.Size(484, 261)
        Me.Controls.Add(Me.TextBox1)
        Me.Name = "Form21"
        Me.Text = "Справка"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
End Class
