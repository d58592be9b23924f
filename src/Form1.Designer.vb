<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Форма переопределяет dispose для очистки списка компонентов.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Является обязательной для конструктора форм Windows Forms
    Private components As System.ComponentModel.IContainer

    'Примечание: следующая процедура является обязательной для конструктора форм Windows Forms
    'Для ее изменения используйте конструктор форм Windows Form.  
    'Не изменяйте ее в редакторе исходного кода.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
    Me.components = New System.ComponentModel.Container
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
    Me.WebBrowser1 = New System.Windows.Forms.WebBrowser
    Me.WebBrowser2 = New System.Windows.Forms.WebBrowser
    Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
    Me.TrayContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
    Me.OpenStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
    Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator
    Me.МоиСообщенияToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
    Me.СтатусToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
    Me.НаМестеToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
    Me.ЗанятToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
    Me.ОтошелToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
    Me.НеБеспокоитьToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
    Me.КушаюToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
    Me.НаРаботеToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
    Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripSeparator
    Me.ВвестиСвойToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
    Me.УдалитьСтатусToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
    Me.СкачатьToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
    Me.МузыкуToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
    Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripSeparator
    Me.ВидеоToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
    Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripSeparator
    Me.ПриложениеToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
    Me.ДополнительноToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
    Me.ICQ2GOToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
    Me.ОдноклассникируToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
    Me.РадиоОнлайнToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
    Me.БаШорГToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
    Me.УведомленияToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
    Me.ВключитьToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
    Me.ОтключитьToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
    Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripSeparator
    Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
    Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
    Me.HideToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
    Me.ОбновитьToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
    Me.BackToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
    Me.ForwardToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
    Me.ВпередToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
    Me.ДополнительноToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
    Me.МузыкаToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
    Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
    Me.ВидеоToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
    Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripSeparator
    Me.ПриложениеToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
    Me.ОдноклассникируToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
    Me.РадиоОнлайнToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
    Me.СтатусToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
    Me.НаМестеToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
    Me.ЗанятToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
    Me.ОтошелToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
    Me.НеБеспокоитьToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
    Me.КушаюToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
    Me.НаРаботеToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
    Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
    Me.ВвестиСвойToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
    Me.УдалитьСтатусToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
    Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
    Me.МоиДрузьяToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
    Me.СообщенияToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
    Me.НарисоватьНаСтенеToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
    Me.СменитьЯзыкНаСайтеToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
    Me.ЗамутиАватаруToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
    Me.АватарОтAvatkaruToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
    Me.АватарОтPixelsuruToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
    Me.АватарОтSuperavaruToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
    Me.ДополнительноToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
    Me.ICQ2GoToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
    Me.БаШорГToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
    Me.МойIDToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
    Me.РадиоОнлайнToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
    Me.УзнатьРейтингToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
    Me.БыстрыйДоступКСсылкамПоIDToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
    Me.ОтметитьНаФотоToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
    Me.ПоискЛюдейстарыйПоискToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
    Me.МоиГостиToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
    Me.НастройкиToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
    Me.ВконтактеOfflineToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
    Me.УведомленияToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
    Me.ВключитьToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
    Me.ОтключитьToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
    Me.ОбновлятьСтраницуКаждыеToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
    Me.ThirtySec = New System.Windows.Forms.ToolStripMenuItem
    Me.OneMinuta = New System.Windows.Forms.ToolStripMenuItem
    Me.ThreeMinut = New System.Windows.Forms.ToolStripMenuItem
    Me.FiveMinut = New System.Windows.Forms.ToolStripMenuItem
    Me.TenMinuta = New System.Windows.Forms.ToolStripMenuItem
    Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripSeparator
    Me.RefreshOff = New System.Windows.Forms.ToolStripMenuItem
    Me.AntiBossToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
    Me.ВключитьToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
    Me.ОтключитьToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
    Me.ProxyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
    Me.АвторизироватьсяЧерезФормуToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
    Me.ТекущаяСсылкаToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
    Me.ПерейтиПоURLToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
    Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
    Me.СправкаToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
    Me.AboutToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
    Me.ExitToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
    Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
    Me.TextBox7 = New System.Windows.Forms.TextBox
    Me.TextBox3 = New System.Windows.Forms.TextBox
    Me.TextBox2 = New System.Windows.Forms.TextBox
    Me.TextBox1 = New System.Windows.Forms.TextBox
    Me.Label2 = New System.Windows.Forms.Label
    Me.Label3 = New System.Windows.Forms.Label
    Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
    Me.Label12 = New System.Windows.Forms.Label
    Me.Label9 = New System.Windows.Forms.Label
    Me.Label5 = New System.Windows.Forms.Label
    Me.Label4 = New System.Windows.Forms.Label
    Me.Label1 = New System.Windows.Forms.Label
    Me.Button1 = New System.Windows.Forms.Button
    Me.Button2 = New System.Windows.Forms.Button
    Me.Panel1 = New System.Windows.Forms.Panel
    Me.Label7 = New System.Windows.Forms.Label
    Me.Label6 = New System.Windows.Forms.Label
    Me.Panel5 = New System.Windows.Forms.Panel
    Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
    Me.TrayContextMenuStrip1.SuspendLayout()
    Me.MenuStrip1.SuspendLayout()
    Me.Panel1.SuspendLayout()
    Me.SuspendLayout()
    '
    'WebBrowser1
    '
    resources.ApplyResources(Me.WebBrowser1, "WebBrowser1")
    Me.WebBrowser1.Name = "WebBrowser1"
    Me.WebBrowser1.ScriptErrorsSuppressed = True
    Me.WebBrowser1.Url = New System.Uri("http://vkontakte.ru/", System.UriKind.Absolute)
    '
    'WebBrowser2
    '
    resources.ApplyResources(Me.WebBrowser2, "WebBrowser2")
    Me.WebBrowser2.MinimumSize = New System.Drawing.Size(20, 20)
    Me.WebBrowser2.Name = "WebBrowser2"
    Me.WebBrowser2.ScriptErrorsSuppressed = True
    Me.WebBrowser2.Url = New System.Uri("http://evteza.ru/statistic_soft/1/", System.UriKind.Absolute)
    '
    'NotifyIcon1
    '
    Me.NotifyIcon1.BalloonTipIcon = System.Windows.Forms.ToolTipIcon.Info
    resources.ApplyResources(Me.NotifyIcon1, "NotifyIcon1")
    Me.NotifyIcon1.ContextMenuStrip = Me.TrayContextMenuStrip1
    '
    'TrayContextMenuStrip1
    '
    Me.TrayContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenStripMenuItem1, Me.ToolStripMenuItem1, Me.МоиСообщенияToolStripMenuItem, Me.СтатусToolStripMenuItem1, Me.СкачатьToolStripMenuItem, Me.ДополнительноToolStripMenuItem1, Me.УведомленияToolStripMenuItem1, Me.ToolStripMenuItem4, Me.ExitToolStripMenuItem})
    Me.TrayContextMenuStrip1.Name = "ContextMenuStrip1"
    resources.ApplyResources(Me.TrayContextMenuStrip1, "TrayContextMenuStrip1")
    '
    'OpenStripMenuItem1
    '
    resources.ApplyResources(Me.OpenStripMenuItem1, "OpenStripMenuItem1")
    Me.OpenStripMenuItem1.Name = "OpenStripMenuItem1"
    '
    'ToolStripMenuItem1
    '
    Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
    resources.ApplyResources(Me.ToolStripMenuItem1, "ToolStripMenuItem1")
    '
    'МоиСообщенияToolStripMenuItem
    '
    Me.МоиСообщенияToolStripMenuItem.Name = "МоиСообщенияToolStripMenuItem"
    resources.ApplyResources(Me.МоиСообщенияToolStripMenuItem, "МоиСообщенияToolStripMenuItem")
    '
    'СтатусToolStripMenuItem1
    '
    Me.СтатусToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.НаМестеToolStripMenuItem1, Me.ЗанятToolStripMenuItem1, Me.ОтошелToolStripMenuItem1, Me.НеБеспокоитьToolStripMenuItem1, Me.КушаюToolStripMenuItem1, Me.НаРаботеToolStripMenuItem1, Me.ToolStripMenuItem2, Me.ВвестиСвойToolStripMenuItem1, Me.УдалитьСтатусToolStripMenuItem1})
    Me.СтатусToolStripMenuItem1.Name = "СтатусToolStripMenuItem1"
    resources.ApplyResources(Me.СтатусToolStripMenuItem1, "СтатусToolStripMenuItem1")
    '
    'НаМестеToolStripMenuItem1
    '
    Me.НаМестеToolStripMenuItem1.Name = "НаМестеToolStripMenuItem1"
    resources.ApplyResources(Me.НаМестеToolStripMenuItem1, "НаМестеToolStripMenuItem1")
    '
    'ЗанятToolStripMenuItem1
    '
    Me.ЗанятToolStripMenuItem1.Name = "ЗанятToolStripMenuItem1"
    resources.ApplyResources(Me.ЗанятToolStripMenuItem1, "ЗанятToolStripMenuItem1")
    '
    'ОтошелToolStripMenuItem1
    '
    Me.ОтошелToolStripMenuItem1.Name = "ОтошелToolStripMenuItem1"
    resources.ApplyResources(Me.ОтошелToolStripMenuItem1, "ОтошелToolStripMenuItem1")
    '
    'НеБеспокоитьToolStripMenuItem1
    '
    Me.НеБеспокоитьToolStripMenuItem1.Name = "НеБеспокоитьToolStripMenuItem1"
    resources.ApplyResources(Me.НеБеспокоитьToolStripMenuItem1, "НеБеспокоитьToolStripMenuItem1")
    '
    'КушаюToolStripMenuItem1
    '
    Me.КушаюToolStripMenuItem1.Name = "КушаюToolStripMenuItem1"
    resources.ApplyResources(Me.КушаюToolStripMenuItem1, "КушаюToolStripMenuItem1")
    '
    'НаРаботеToolStripMenuItem1
    '
    Me.НаРаботеToolStripMenuItem1.Name = "НаРаботеToolStripMenuItem1"
    resources.ApplyResources(Me.НаРаботеToolStripMenuItem1, "НаРаботеToolStripMenuItem1")
    '
    'ToolStripMenuItem2
    '
    Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
    resources.ApplyResources(Me.ToolStripMenuItem2, "ToolStripMenuItem2")
    '
    'ВвестиСвойToolStripMenuItem1
    '
    Me.ВвестиСвойToolStripMenuItem1.Name = "ВвестиСвойToolStripMenuItem1"
    resources.ApplyResources(Me.ВвестиСвойToolStripMenuItem1, "ВвестиСвойToolStripMenuItem1")
    '
    'УдалитьСтатусToolStripMenuItem1
    '
    Me.УдалитьСтатусToolStripMenuItem1.Name = "УдалитьСтатусToolStripMenuItem1"
    resources.ApplyResources(Me.УдалитьСтатусToolStripMenuItem1, "УдалитьСтатусToolStripMenuItem1")
    '
    'СкачатьToolStripMenuItem
    '
    Me.СкачатьToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.МузыкуToolStripMenuItem, Me.ToolStripMenuItem3, Me.ВидеоToolStripMenuItem1, Me.ToolStripMenuItem7, Me.ПриложениеToolStripMenuItem1})
    Me.СкачатьToolStripMenuItem.Name = "СкачатьToolStripMenuItem"
    resources.ApplyResources(Me.СкачатьToolStripMenuItem, "СкачатьToolStripMenuItem")
    '
    'МузыкуToolStripMenuItem
    '
    Me.МузыкуToolStripMenuItem.Name = "МузыкуToolStripMenuItem"
    resources.ApplyResources(Me.МузыкуToolStripMenuItem, "МузыкуToolStripMenuItem")
    '
    'ToolStripMenuItem3
    '
    Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
    resources.ApplyResources(Me.ToolStripMenuItem3, "ToolStripMenuItem3")
    '
    'ВидеоToolStripMenuItem1
    '
    Me.ВидеоToolStripMenuItem1.Name = "ВидеоToolStripMenuItem1"
    resources.ApplyResources(Me.ВидеоToolStripMenuItem1, "ВидеоToolStripMenuItem1")
    '
    'ToolStripMenuItem7
    '
    Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
    resources.ApplyResources(Me.ToolStripMenuItem7, "ToolStripMenuItem7")
    '
    'ПриложениеToolStripMenuItem1
    '
    Me.ПриложениеToolStripMenuItem1.Name = "ПриложениеToolStripMenuItem1"
    resources.ApplyResources(Me.ПриложениеToolStripMenuItem1, "ПриложениеToolStripMenuItem1")
    '
    'ДополнительноToolStripMenuItem1
    '
    Me.ДополнительноToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ICQ2GOToolStripMenuItem1, Me.ОдноклассникируToolStripMenuItem1, Me.РадиоОнлайнToolStripMenuItem2, Me.БаШорГToolStripMenuItem1})
    Me.ДополнительноToolStripMenuItem1.Name = "ДополнительноToolStripMenuItem1"
    resources.ApplyResources(Me.ДополнительноToolStripMenuItem1, "ДополнительноToolStripMenuItem1")
    '
    'ICQ2GOToolStripMenuItem1
    '
    Me.ICQ2GOToolStripMenuItem1.Name = "ICQ2GOToolStripMenuItem1"
    resources.ApplyResources(Me.ICQ2GOToolStripMenuItem1, "ICQ2GOToolStripMenuItem1")
    '
    'ОдноклассникируToolStripMenuItem1
    '
    Me.ОдноклассникируToolStripMenuItem1.Name = "ОдноклассникируToolStripMenuItem1"
    resources.ApplyResources(Me.ОдноклассникируToolStripMenuItem1, "ОдноклассникируToolStripMenuItem1")
    '
    'РадиоОнлайнToolStripMenuItem2
    '
    Me.РадиоОнлайнToolStripMenuItem2.Name = "РадиоОнлайнToolStripMenuItem2"
    resources.ApplyResources(Me.РадиоОнлайнToolStripMenuItem2, "РадиоОнлайнToolStripMenuItem2")
    '
    'БаШорГToolStripMenuItem1
    '
    Me.БаШорГToolStripMenuItem1.Name = "БаШорГToolStripMenuItem1"
    resources.ApplyResources(Me.БаШорГToolStripMenuItem1, "БаШорГToolStripMenuItem1")
    '
    'УведомленияToolStripMenuItem1
    '
    Me.УведомленияToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ВключитьToolStripMenuItem1, Me.ОтключитьToolStripMenuItem1})
    Me.УведомленияToolStripMenuItem1.Name = "УведомленияToolStripMenuItem1"
    resources.ApplyResources(Me.УведомленияToolStripMenuItem1, "УведомленияToolStripMenuItem1")
    '
    'ВключитьToolStripMenuItem1
    '
    Me.ВключитьToolStripMenuItem1.Name = "ВключитьToolStripMenuItem1"
    resources.ApplyResources(Me.ВключитьToolStripMenuItem1, "ВключитьToolStripMenuItem1")
    '
    'ОтключитьToolStripMenuItem1
    '
    Me.ОтключитьToolStripMenuItem1.Name = "ОтключитьToolStripMenuItem1"
    resources.ApplyResources(Me.ОтключитьToolStripMenuItem1, "ОтключитьToolStripMenuItem1")
    '
    'ToolStripMenuItem4
    '
    Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
    resources.ApplyResources(Me.ToolStripMenuItem4, "ToolStripMenuItem4")
    '
    'ExitToolStripMenuItem
    '
    Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
    resources.ApplyResources(Me.ExitToolStripMenuItem, "ExitToolStripMenuItem")
    '
    'MenuStrip1
    '
    resources.ApplyResources(Me.MenuStrip1, "MenuStrip1")
    Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HideToolStripMenuItem, Me.ОбновитьToolStripMenuItem, Me.BackToolStripMenuItem, Me.ForwardToolStripMenuItem, Me.ВпередToolStripMenuItem, Me.ДополнительноToolStripMenuItem, Me.ОдноклассникируToolStripMenuItem, Me.РадиоОнлайнToolStripMenuItem, Me.AboutToolStripMenuItem, Me.ExitToolStripMenuItem1})
    Me.MenuStrip1.Name = "MenuStrip1"
    '
    'HideToolStripMenuItem
    '
    Me.HideToolStripMenuItem.Name = "HideToolStripMenuItem"
    resources.ApplyResources(Me.HideToolStripMenuItem, "HideToolStripMenuItem")
    Me.HideToolStripMenuItem.Tag = ""
    '
    'ОбновитьToolStripMenuItem
    '
    resources.ApplyResources(Me.ОбновитьToolStripMenuItem, "ОбновитьToolStripMenuItem")
    Me.ОбновитьToolStripMenuItem.Name = "ОбновитьToolStripMenuItem"
    Me.ОбновитьToolStripMenuItem.Tag = ""
    '
    'BackToolStripMenuItem
    '
    resources.ApplyResources(Me.BackToolStripMenuItem, "BackToolStripMenuItem")
    Me.BackToolStripMenuItem.Name = "BackToolStripMenuItem"
    '
    'ForwardToolStripMenuItem
    '
    Me.ForwardToolStripMenuItem.Name = "ForwardToolStripMenuItem"
    resources.ApplyResources(Me.ForwardToolStripMenuItem, "ForwardToolStripMenuItem")
    '
    'ВпередToolStripMenuItem
    '
    resources.ApplyResources(Me.ВпередToolStripMenuItem, "ВпередToolStripMenuItem")
    Me.ВпередToolStripMenuItem.Name = "ВпередToolStripMenuItem"
    '
    'ДополнительноToolStripMenuItem
    '
    Me.ДополнительноToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.МузыкаToolStripMenuItem, Me.ToolStripSeparator1, Me.ВидеоToolStripMenuItem, Me.ToolStripMenuItem6, Me.ПриложениеToolStripMenuItem})
    Me.ДополнительноToolStripMenuItem.Name = "ДополнительноToolStripMenuItem"
    resources.ApplyResources(Me.ДополнительноToolStripMenuItem, "ДополнительноToolStripMenuItem")
    '
    'МузыкаToolStripMenuItem
    '
    Me.МузыкаToolStripMenuItem.Name = "МузыкаToolStripMenuItem"
    resources.ApplyResources(Me.МузыкаToolStripMenuItem, "МузыкаToolStripMenuItem")
    '
    'ToolStripSeparator1
    '
    Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
    resources.ApplyResources(Me.ToolStripSeparator1, "ToolStripSeparator1")
    '
    'ВидеоToolStripMenuItem
    '
    Me.ВидеоToolStripMenuItem.Name = "ВидеоToolStripMenuItem"
    resources.ApplyResources(Me.ВидеоToolStripMenuItem, "ВидеоToolStripMenuItem")
    '
    'ToolStripMenuItem6
    '
    Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
    resources.ApplyResources(Me.ToolStripMenuItem6, "ToolStripMenuItem6")
    '
    'ПриложениеToolStripMenuItem
    '
    Me.ПриложениеToolStripMenuItem.Name = "ПриложениеToolStripMenuItem"
    resources.ApplyResources(Me.ПриложениеToolStripMenuItem, "ПриложениеToolStripMenuItem")
    '
    'ОдноклассникируToolStripMenuItem
    '
    Me.ОдноклассникируToolStripMenuItem.Name = "ОдноклассникируToolStripMenuItem"
    resources.ApplyResources(Me.ОдноклассникируToolStripMenuItem, "ОдноклассникируToolStripMenuItem")
    '
    'РадиоОнлайнToolStripMenuItem
    '
    Me.РадиоОнлайнToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.СтатусToolStripMenuItem, Me.ToolStripSeparator2, Me.МоиДрузьяToolStripMenuItem, Me.СообщенияToolStripMenuItem, Me.НарисоватьНаСтенеToolStripMenuItem, Me.СменитьЯзыкНаСайтеToolStripMenuItem, Me.ЗамутиАватаруToolStripMenuItem, Me.ДополнительноToolStripMenuItem2, Me.НастройкиToolStripMenuItem, Me.ТекущаяСсылкаToolStripMenuItem, Me.ПерейтиПоURLToolStripMenuItem})
    Me.РадиоОнлайнToolStripMenuItem.Name = "РадиоОнлайнToolStripMenuItem"
    resources.ApplyResources(Me.РадиоОнлайнToolStripMenuItem, "РадиоОнлайнToolStripMenuItem")
    '
    'СтатусToolStripMenuItem
    '
    Me.СтатусToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.НаМестеToolStripMenuItem, Me.ЗанятToolStripMenuItem, Me.ОтошелToolStripMenuItem, Me.НеБеспокоитьToolStripMenuItem, Me.КушаюToolStripMenuItem, Me.НаРаботеToolStripMenuItem, Me.ToolStripSeparator3, Me.ВвестиСвойToolStripMenuItem, Me.УдалитьСтатусToolStripMenuItem})
    Me.СтатусToolStripMenuItem.Name = "СтатусToolStripMenuItem"
    resources.ApplyResources(Me.СтатусToolStripMenuItem, "СтатусToolStripMenuItem")
    '
    'НаМестеToolStripMenuItem
    '
    Me.НаМестеToolStripMenuItem.Name = "НаМестеToolStripMenuItem"
    resources.ApplyResources(Me.НаМестеToolStripMenuItem, "НаМестеToolStripMenuItem")
    '
    'ЗанятToolStripMenuItem
    '
    Me.ЗанятToolStripMenuItem.Name = "ЗанятToolStripMenuItem"
    resources.ApplyResources(Me.ЗанятToolStripMenuItem, "ЗанятToolStripMenuItem")
    '
    'ОтошелToolStripMenuItem
    '
    Me.ОтошелToolStripMenuItem.Name = "ОтошелToolStripMenuItem"
    resources.ApplyResources(Me.ОтошелToolStripMenuItem, "ОтошелToolStripMenuItem")
    '
    'НеБеспокоитьToolStripMenuItem
    '
    Me.НеБеспокоитьToolStripMenuItem.Name = "НеБеспокоитьToolStripMenuItem"
    resources.ApplyResources(Me.НеБеспокоитьToolStripMenuItem, "НеБеспокоитьToolStripMenuItem")
    '
    'КушаюToolStripMenuItem
    '
    Me.КушаюToolStripMenuItem.Name = "КушаюToolStripMenuItem"
    resources.ApplyResources(Me.КушаюToolStripMenuItem, "КушаюToolStripMenuItem")
    '
    'НаРаботеToolStripMenuItem
    '
    Me.НаРаботеToolStripMenuItem.Name = "НаРаботеToolStripMenuItem"
    resources.ApplyResources(Me.НаРаботеToolStripMenuItem, "НаРаботеToolStripMenuItem")
    '
    'ToolStripSeparator3
    '
    Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
    resources.ApplyResources(Me.ToolStripSeparator3, "ToolStripSeparator3")
    '
    'ВвестиСвойToolStripMenuItem
    '
    Me.ВвестиСвойToolStripMenuItem.Name = "ВвестиСвойToolStripMenuItem"
    resources.ApplyResources(Me.ВвестиСвойToolStripMenuItem, "ВвестиСвойToolStripMenuItem")
    '
    'УдалитьСтатусToolStripMenuItem
    '
    Me.УдалитьСтатусToolStripMenuItem.Name = "УдалитьСтатусToolStripMenuItem"
    resources.ApplyResources(Me.УдалитьСтатусToolStripMenuItem, "УдалитьСтатусToolStripMenuItem")
    '
    'ToolStripSeparator2
    '
    Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
    resources.ApplyResources(Me.ToolStripSeparator2, "ToolStripSeparator2")
    '
    'МоиДрузьяToolStripMenuItem
    '
    resources.ApplyResources(Me.МоиДрузьяToolStripMenuItem, "МоиДрузьяToolStripMenuItem")
    Me.МоиДрузьяToolStripMenuItem.Name = "МоиДрузьяToolStripMenuItem"
    '
    'СообщенияToolStripMenuItem
    '
    resources.ApplyResources(Me.СообщенияToolStripMenuItem, "СообщенияToolStripMenuItem")
    Me.СообщенияToolStripMenuItem.Name = "СообщенияToolStripMenuItem"
    '
    'НарисоватьНаСтенеToolStripMenuItem
    '
    Me.НарисоватьНаСтенеToolStripMenuItem.Name = "НарисоватьНаСтенеToolStripMenuItem"
    resources.ApplyResources(Me.НарисоватьНаСтенеToolStripMenuItem, "НарисоватьНаСтенеToolStripMenuItem")
    '
    'СменитьЯзыкНаСайтеToolStripMenuItem
    '
    Me.СменитьЯзыкНаСайтеToolStripMenuItem.Name = "СменитьЯзыкНаСайтеToolStripMenuItem"
    resources.ApplyResources(Me.СменитьЯзыкНаСайтеToolStripMenuItem, "СменитьЯзыкНаСайтеToolStripMenuItem")
    '
    'ЗамутиАватаруToolStripMenuItem
    '
    Me.ЗамутиАватаруToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.АватарОтAvatkaruToolStripMenuItem, Me.АватарОтPixelsuruToolStripMenuItem, Me.АватарОтSuperavaruToolStripMenuItem})
    Me.ЗамутиАватаруToolStripMenuItem.Name = "ЗамутиАватаруToolStripMenuItem"
    resources.ApplyResources(Me.ЗамутиАватаруToolStripMenuItem, "ЗамутиАватаруToolStripMenuItem")
    '
    'АватарОтAvatkaruToolStripMenuItem
    '
    Me.АватарОтAvatkaruToolStripMenuItem.Name = "АватарОтAvatkaruToolStripMenuItem"
    resources.ApplyResources(Me.АватарОтAvatkaruToolStripMenuItem, "АватарОтAvatkaruToolStripMenuItem")
    '
    'АватарОтPixelsuruToolStripMenuItem
    '
    Me.АватарОтPixelsuruToolStripMenuItem.Name = "АватарОтPixelsuruToolStripMenuItem"
    resources.ApplyResources(Me.АватарОтPixelsuruToolStripMenuItem, "АватарОтPixelsuruToolStripMenuItem")
    '
    'АватарОтSuperavaruToolStripMenuItem
    '
    Me.АватарОтSuperavaruToolStripMenuItem.Name = "АватарОтSuperavaruToolStripMenuItem"
    resources.ApplyResources(Me.АватарОтSuperavaruToolStripMenuItem, "АватарОтSuperavaruToolStripMenuItem")
    '
    'ДополнительноToolStripMenuItem2
    '
    Me.ДополнительноToolStripMenuItem2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ICQ2GoToolStripMenuItem2, Me.БаШорГToolStripMenuItem2, Me.МойIDToolStripMenuItem1, Me.РадиоОнлайнToolStripMenuItem3, Me.УзнатьРейтингToolStripMenuItem, Me.БыстрыйДоступКСсылкамПоIDToolStripMenuItem, Me.ОтметитьНаФотоToolStripMenuItem, Me.ПоискЛюдейстарыйПоискToolStripMenuItem, Me.МоиГостиToolStripMenuItem})
    Me.ДополнительноToolStripMenuItem2.Name = "ДополнительноToolStripMenuItem2"
    resources.ApplyResources(Me.ДополнительноToolStripMenuItem2, "ДополнительноToolStripMenuItem2")
    '
    'ICQ2GoToolStripMenuItem2
    '
    Me.ICQ2GoToolStripMenuItem2.Name = "ICQ2GoToolStripMenuItem2"
    resources.ApplyResources(Me.ICQ2GoToolStripMenuItem2, "ICQ2GoToolStripMenuItem2")
    '
    'БаШорГToolStripMenuItem2
    '
    Me.БаШорГToolStripMenuItem2.Name = "БаШорГToolStripMenuItem2"
    resources.ApplyResources(Me.БаШорГToolStripMenuItem2, "БаШорГToolStripMenuItem2")
    '
    'МойIDToolStripMenuItem1
    '
    Me.МойIDToolStripMenuItem1.Name = "МойIDToolStripMenuItem1"
    resources.ApplyResources(Me.МойIDToolStripMenuItem1, "МойIDToolStripMenuItem1")
    '
    'РадиоОнлайнToolStripMenuItem3
    '
    Me.РадиоОнлайнToolStripMenuItem3.Name = "РадиоОнлайнToolStripMenuItem3"
    resources.ApplyResources(Me.РадиоОнлайнToolStripMenuItem3, "РадиоОнлайнToolStripMenuItem3")
    '
    'УзнатьРейтингToolStripMenuItem
    '
    Me.УзнатьРейтингToolStripMenuItem.Name = "УзнатьРейтингToolStripMenuItem"
    resources.ApplyResources(Me.УзнатьРейтингToolStripMenuItem, "УзнатьРейтингToolStripMenuItem")
    '
    'БыстрыйДоступКСсылкамПоIDToolStripMenuItem
    '
    Me.БыстрыйДоступКСсылкамПоIDToolStripMenuItem.Name = "БыстрыйДоступКСсылкамПоIDToolStripMenuItem"
    resources.ApplyResources(Me.БыстрыйДоступКСсылкамПоIDToolStripMenuItem, "БыстрыйДоступКСсылкамПоIDToolStripMenuItem")
    '
    'ОтметитьНаФотоToolStripMenuItem
    '
    Me.ОтметитьНаФотоToolStripMenuItem.Name = "ОтметитьНаФотоToolStripMenuItem"
    resources.ApplyResources(Me.ОтметитьНаФотоToolStripMenuItem, "ОтметитьНаФотоToolStripMenuItem")
    '
    'ПоискЛюдейстарыйПоискToolStripMenuItem
    '
    Me.ПоискЛюдейстарыйПоискToolStripMenuItem.Name = "ПоискЛюдейстарыйПоискToolStripMenuItem"
    resources.ApplyResources(Me.ПоискЛюдейстарыйПоискToolStripMenuItem, "ПоискЛюдейстарыйПоискToolStripMenuItem")
    '
    'МоиГостиToolStripMenuItem
    '
    Me.МоиГостиToolStripMenuItem.Name = "МоиГостиToolStripMenuItem"
    resources.ApplyResources(Me.МоиГостиToolStripMenuItem, "МоиГостиToolStripMenuItem")
    '
    'НастройкиToolStripMenuItem
    '
    Me.НастройкиToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ВконтактеOfflineToolStripMenuItem1, Me.УведомленияToolStripMenuItem2, Me.ОбновлятьСтраницуКаждыеToolStripMenuItem, Me.AntiBossToolStripMenuItem1, Me.ProxyToolStripMenuItem, Me.АвторизироватьсяЧерезФормуToolStripMenuItem})
    Me.НастройкиToolStripMenuItem.Name = "НастройкиToolStripMenuItem"
    resources.ApplyResources(Me.НастройкиToolStripMenuItem, "НастройкиToolStripMenuItem")
    '
    'ВконтактеOfflineToolStripMenuItem1
    '
    Me.ВконтактеOfflineToolStripMenuItem1.Name = "ВконтактеOfflineToolStripMenuItem1"
    resources.ApplyResources(Me.ВконтактеOfflineToolStripMenuItem1, "ВконтактеOfflineToolStripMenuItem1")
    '
    'УведомленияToolStripMenuItem2
    '
    Me.УведомленияToolStripMenuItem2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ВключитьToolStripMenuItem2, Me.ОтключитьToolStripMenuItem2})
    Me.УведомленияToolStripMenuItem2.Name = "УведомленияToolStripMenuItem2"
    resources.ApplyResources(Me.УведомленияToolStripMenuItem2, "УведомленияToolStripMenuItem2")
    '
    'ВключитьToolStripMenuItem2
    '
    Me.ВключитьToolStripMenuItem2.Name = "ВключитьToolStripMenuItem2"
    resources.ApplyResources(Me.ВключитьToolStripMenuItem2, "ВключитьToolStripMenuItem2")
    '
    'ОтключитьToolStripMenuItem2
    '
    Me.ОтключитьToolStripMenuItem2.Name = "ОтключитьToolStripMenuItem2"
    resources.ApplyResources(Me.ОтключитьToolStripMenuItem2, "ОтключитьToolStripMenuItem2")
    '
    'ОбновлятьСтраницуКаждыеToolStripMenuItem
    '
    Me.ОбновлятьСтраницуКаждыеToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ThirtySec, Me.OneMinuta, Me.ThreeMinut, Me.FiveMinut, Me.TenMinuta, Me.ToolStripMenuItem5, Me.RefreshOff})
    Me.ОбновлятьСтраницуКаждыеToolStripMenuItem.Name = "ОбновлятьСтраницуКаждыеToolStripMenuItem"
    resources.ApplyResources(Me.ОбновлятьСтраницуКаждыеToolStripMenuItem, "ОбновлятьСтраницуКаждыеToolStripMenuItem")
    '
    'ThirtySec
    '
    Me.ThirtySec.Name = "ThirtySec"
    resources.ApplyResources(Me.ThirtySec, "ThirtySec")
    '
    'OneMinuta
    '
    Me.OneMinuta.Name = "OneMinuta"
    resources.ApplyResources(Me.OneMinuta, "OneMinuta")
    '
    'ThreeMinut
    '
    Me.ThreeMinut.Name = "ThreeMinut"
    resources.ApplyResources(Me.ThreeMinut, "ThreeMinut")
    '
    'FiveMinut
    '
    Me.FiveMinut.Name = "FiveMinut"
    resources.ApplyResources(Me.FiveMinut, "FiveMinut")
    '
    'TenMinuta
    '
    Me.TenMinuta.Name = "TenMinuta"
    resources.ApplyResources(Me.TenMinuta, "TenMinuta")
    '
    'ToolStripMenuItem5
    '
    Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
    resources.ApplyResources(Me.ToolStripMenuItem5, "ToolStripMenuItem5")
    '
    'RefreshOff
    '
    Me.RefreshOff.Name = "RefreshOff"
    resources.ApplyResources(Me.RefreshOff, "RefreshOff")
    '
    'AntiBossToolStripMenuItem1
    '
    Me.AntiBossToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ВключитьToolStripMenuItem, Me.ОтключитьToolStripMenuItem})
    Me.AntiBossToolStripMenuItem1.Name = "AntiBossToolStripMenuItem1"
    resources.ApplyResources(Me.AntiBossToolStripMenuItem1, "AntiBossToolStripMenuItem1")
    '
    'ВключитьToolStripMenuItem
    '
    Me.ВключитьToolStripMenuItem.Name = "ВключитьToolStripMenuItem"
    resources.ApplyResources(Me.ВключитьToolStripMenuItem, "ВключитьToolStripMenuItem")
    '
    'ОтключитьToolStripMenuItem
    '
    Me.ОтключитьToolStripMenuItem.Name = "ОтключитьToolStripMenuItem"
    resources.ApplyResources(Me.ОтключитьToolStripMenuItem, "ОтключитьToolStripMenuItem")
    '
    'ProxyToolStripMenuItem
    '
    Me.ProxyToolStripMenuItem.Name = "ProxyToolStripMenuItem"
    resources.ApplyResources(Me.ProxyToolStripMenuItem, "ProxyToolStripMenuItem")
    '
    'АвторизироватьсяЧерезФормуToolStripMenuItem
    '
    Me.АвторизироватьсяЧерезФормуToolStripMenuItem.Name = "АвторизироватьсяЧерезФормуToolStripMenuItem"
    resources.ApplyResources(Me.АвторизироватьсяЧерезФормуToolStripMenuItem, "АвторизироватьсяЧерезФормуToolStripMenuItem")
    '
    'ТекущаяСсылкаToolStripMenuItem
    '
    Me.ТекущаяСсылкаToolStripMenuItem.Name = "ТекущаяСсылкаToolStripMenuItem"
    resources.ApplyResources(Me.ТекущаяСсылкаToolStripMenuItem, "ТекущаяСсылкаToolStripMenuItem")
    '
    'ПерейтиПоURLToolStripMenuItem
    '
    Me.ПерейтиПоURLToolStripMenuItem.Name = "ПерейтиПоURLToolStripMenuItem"
    resources.ApplyResources(Me.ПерейтиПоURLToolStripMenuItem, "ПерейтиПоURLToolStripMenuItem")
    '
    'AboutToolStripMenuItem
    '
    Me.AboutToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.СправкаToolStripMenuItem, Me.AboutToolStripMenuItem1})
    Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
    resources.ApplyResources(Me.AboutToolStripMenuItem, "AboutToolStripMenuItem")
    '
    'СправкаToolStripMenuItem
    '
    Me.СправкаToolStripMenuItem.Name = "СправкаToolStripMenuItem"
    resources.ApplyResources(Me.СправкаToolStripMenuItem, "СправкаToolStripMenuItem")
    '
    'AboutToolStripMenuItem1
    '
    Me.AboutToolStripMenuItem1.Name = "AboutToolStripMenuItem1"
    resources.ApplyResources(Me.AboutToolStripMenuItem1, "AboutToolStripMenuItem1")
    '
    'ExitToolStripMenuItem1
    '
    Me.ExitToolStripMenuItem1.Name = "ExitToolStripMenuItem1"
    resources.ApplyResources(Me.ExitToolStripMenuItem1, "ExitToolStripMenuItem1")
    '
    'Timer1
    '
    Me.Timer1.Interval = 15000
    '
    'TextBox7
    '
    resources.ApplyResources(Me.TextBox7, "TextBox7")
    Me.TextBox7.Name = "TextBox7"
    '
    'TextBox3
    '
    resources.ApplyResources(Me.TextBox3, "TextBox3")
    Me.TextBox3.Name = "TextBox3"
    '
    'TextBox2
    '
    resources.ApplyResources(Me.TextBox2, "TextBox2")
    Me.TextBox2.Name = "TextBox2"
    '
    'TextBox1
    '
    resources.ApplyResources(Me.TextBox1, "TextBox1")
    Me.TextBox1.Name = "TextBox1"
    '
    'Label2
    '
    resources.ApplyResources(Me.Label2, "Label2")
    Me.Label2.ForeColor = System.Drawing.SystemColors.InfoText
    Me.Label2.Name = "Label2"
    '
    'Label3
    '
    resources.ApplyResources(Me.Label3, "Label3")
    Me.Label3.ForeColor = System.Drawing.SystemColors.InfoText
    Me.Label3.Name = "Label3"
    '
    'ProgressBar1
    '
    resources.ApplyResources(Me.ProgressBar1, "ProgressBar1")
    Me.ProgressBar1.Name = "ProgressBar1"
    '
    'Label12
    '
    resources.ApplyResources(Me.Label12, "Label12")
    Me.Label12.Name = "Label12"
    '
    'Label9
    '
    resources.ApplyResources(Me.Label9, "Label9")
    Me.Label9.Name = "Label9"
    '
    'Label5
    '
    resources.ApplyResources(Me.Label5, "Label5")
    Me.Label5.Name = "Label5"
    '
    'Label4
    '
    resources.ApplyResources(Me.Label4, "Label4")
    Me.Label4.Name = "Label4"
    '
    'Label1
    '
    resources.ApplyResources(Me.Label1, "Label1")
    Me.Label1.Name = "Label1"
    '
    'Button1
    '
    resources.ApplyResources(Me.Button1, "Button1")
    Me.Button1.Name = "Button1"
    Me.Button1.UseVisualStyleBackColor = True
    '
    'Button2
    '
    resources.ApplyResources(Me.Button2, "Button2")
    Me.Button2.Name = "Button2"
    Me.Button2.UseVisualStyleBackColor = True
    '
    'Panel1
    '
    Me.Panel1.Controls.Add(Me.Label7)
    Me.Panel1.Controls.Add(Me.Label6)
    Me.Panel1.Controls.Add(Me.Label12)
    Me.Panel1.Controls.Add(Me.Label9)
    Me.Panel1.Controls.Add(Me.Label1)
    Me.Panel1.Controls.Add(Me.Label5)
    Me.Panel1.Controls.Add(Me.Label4)
    resources.ApplyResources(Me.Panel1, "Panel1")
    Me.Panel1.Name = "Panel1"
    '
    'Label7
    '
    resources.ApplyResources(Me.Label7, "Label7")
    Me.Label7.Name = "Label7"
    '
    'Label6
    '
    resources.ApplyResources(Me.Label6, "Label6")
    Me.Label6.Name = "Label6"
    '
    'Panel5
    '
    resources.ApplyResources(Me.Panel5, "Panel5")
    Me.Panel5.Name = "Panel5"
    '
    'Timer2
    '
    Me.Timer2.Enabled = True
    Me.Timer2.Interval = 800
    '
    'Form1
    '
    resources.ApplyResources(Me, "$this")
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.Controls.Add(Me.Panel5)
    Me.Controls.Add(Me.TextBox1)
    Me.Controls.Add(Me.TextBox2)
    Me.Controls.Add(Me.TextBox3)
    Me.Controls.Add(Me.TextBox7)
    Me.Controls.Add(Me.Panel1)
    Me.Controls.Add(Me.Button1)
    Me.Controls.Add(Me.Button2)
    Me.Controls.Add(Me.ProgressBar1)
    Me.Controls.Add(Me.Label3)
    Me.Controls.Add(Me.Label2)
    Me.Controls.Add(Me.WebBrowser1)
    Me.Controls.Add(Me.WebBrowser2)
    Me.Controls.Add(Me.MenuStrip1)
    Me.MainMenuStrip = Me.MenuStrip1
    Me.Name = "Form1"
    Me.TrayContextMenuStrip1.ResumeLayout(False)
    Me.MenuStrip1.ResumeLayout(False)
    Me.MenuStrip1.PerformLayout()
    Me.Panel1.ResumeLayout(False)
    Me.Panel1.PerformLayout()
    Me.ResumeLayout(False)
    Me.PerformLayout()

  End Sub

  Friend WithEvents WebBrowser2 As System.Windows.Forms.WebBrowser
  Friend WithEvents NotifyIcon1 As System.Windows.Forms.NotifyIcon
  Friend WithEvents TrayContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
  Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents OpenStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
  Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
  Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
  Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents HideToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents ExitToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents ForwardToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents ВпередToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents ОбновитьToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents ДополнительноToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents ОдноклассникируToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents РадиоОнлайнToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents МузыкаToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
  Friend WithEvents ВидеоToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents СправкаToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents AboutToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents СтатусToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
  Friend WithEvents НаМестеToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents ЗанятToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents ОтошелToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents НеБеспокоитьToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents КушаюToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents НаРаботеToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents ВвестиСвойToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
  Friend WithEvents УдалитьСтатусToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents НарисоватьНаСтенеToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents СообщенияToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents МоиДрузьяToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents ЗамутиАватаруToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents АватарОтAvatkaruToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents BackToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents СменитьЯзыкНаСайтеToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents МоиСообщенияToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents СкачатьToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents МузыкуToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents ВидеоToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents СтатусToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents НаМестеToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents ЗанятToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents ОтошелToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents НеБеспокоитьToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents КушаюToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents НаРаботеToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripSeparator
  Friend WithEvents УдалитьСтатусToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents ДополнительноToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents ICQ2GOToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents ОдноклассникируToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripSeparator
  Friend WithEvents РадиоОнлайнToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents БаШорГToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents ВвестиСвойToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents УведомленияToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents ВключитьToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents ОтключитьToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripSeparator
  Friend WithEvents НастройкиToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents ВконтактеOfflineToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents УведомленияToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents ВключитьToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents ОтключитьToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents ОбновлятьСтраницуКаждыеToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents ThirtySec As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents OneMinuta As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents ThreeMinut As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents FiveMinut As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents RefreshOff As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents Timer1 As System.Windows.Forms.Timer
  Friend WithEvents AntiBossToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents ВключитьToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents ОтключитьToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripSeparator
  Friend WithEvents Label2 As System.Windows.Forms.Label
  Friend WithEvents TenMinuta As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents Label3 As System.Windows.Forms.Label
  Friend WithEvents ДополнительноToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents ICQ2GoToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents БаШорГToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents МойIDToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents РадиоОнлайнToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents УзнатьРейтингToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
  Friend WithEvents ToolStripMenuItem7 As System.Windows.Forms.ToolStripSeparator
  Friend WithEvents ПриложениеToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents ToolStripMenuItem6 As System.Windows.Forms.ToolStripSeparator
  Friend WithEvents ПриложениеToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents ProxyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents ТекущаяСсылкаToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents БыстрыйДоступКСсылкамПоIDToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents ПерейтиПоURLToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents АвторизироватьсяЧерезФормуToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents Label12 As System.Windows.Forms.Label
  Friend WithEvents Label9 As System.Windows.Forms.Label
  Friend WithEvents Label5 As System.Windows.Forms.Label
  Friend WithEvents Label4 As System.Windows.Forms.Label
  Friend WithEvents Label1 As System.Windows.Forms.Label
  Friend WithEvents Button2 As System.Windows.Forms.Button
  Friend WithEvents Button1 As System.Windows.Forms.Button
  Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
  Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
  Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
  Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
  Friend WithEvents Panel1 As System.Windows.Forms.Panel
  Friend WithEvents Panel5 As System.Windows.Forms.Panel
  Friend WithEvents АватарОтPixelsuruToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents АватарОтSuperavaruToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents Label6 As System.Windows.Forms.Label
  Friend WithEvents Timer2 As System.Windows.Forms.Timer
  Friend WithEvents Label7 As System.Windows.Forms.Label
  Friend WithEvents ОтметитьНаФотоToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents ПоискЛюдейстарыйПоискToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents МоиГостиToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
