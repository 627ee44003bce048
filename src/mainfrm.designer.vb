<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class mainfrm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(mainfrm))
        Me.cm = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.OpenControlPanelToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AccToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddRemoveProgramsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddHardwareWizardToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AutomaticUpdatesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DateAndTimePropertiesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DirectXControlPanelToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DisplayPropertiesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FindfastToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GameControllersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InternetPropertiesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.JavaControlPanelIfInstalledToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MousePropertiesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NetworkConnectionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NetworkSetupWizardToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NviewDesktopManagerIfInstalledToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ODBCDataSourceAdministratorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpensAC3FilterIfInstalledToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PasswordPropertiesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PhoneAndModemOptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PowerConfigurationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.QuicktimeIfInstalledToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RegionalSettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ScannersAndCamerasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SecurityCenterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SystemPropertiesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UserAccountManagementToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WindowsFirewallToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SoundPropertiesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ShowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.cm.SuspendLayout()
        Me.SuspendLayout()
        '
        'cm
        '
        Me.cm.BackgroundImage = CType(resources.GetObject("cm.BackgroundImage"), System.Drawing.Image)
        Me.cm.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cm.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenControlPanelToolStripMenuItem, Me.AccToolStripMenuItem, Me.AddRemoveProgramsToolStripMenuItem, Me.AddHardwareWizardToolStripMenuItem, Me.AutomaticUpdatesToolStripMenuItem, Me.DateAndTimePropertiesToolStripMenuItem, Me.DirectXControlPanelToolStripMenuItem, Me.DisplayPropertiesToolStripMenuItem, Me.FindfastToolStripMenuItem, Me.GameControllersToolStripMenuItem, Me.InternetPropertiesToolStripMenuItem, Me.JavaControlPanelIfInstalledToolStripMenuItem, Me.MousePropertiesToolStripMenuItem, Me.NetworkConnectionsToolStripMenuItem, Me.NetworkSetupWizardToolStripMenuItem, Me.NviewDesktopManagerIfInstalledToolStripMenuItem, Me.ODBCDataSourceAdministratorToolStripMenuItem, Me.OpensAC3FilterIfInstalledToolStripMenuItem, Me.PasswordPropertiesToolStripMenuItem, Me.PhoneAndModemOptionsToolStripMenuItem, Me.PowerConfigurationToolStripMenuItem, Me.QuicktimeIfInstalledToolStripMenuItem, Me.RegionalSettingsToolStripMenuItem, Me.ScannersAndCamerasToolStripMenuItem, Me.SecurityCenterToolStripMenuItem, Me.SystemPropertiesToolStripMenuItem, Me.UserAccountManagementToolStripMenuItem, Me.WindowsFirewallToolStripMenuItem, Me.SoundPropertiesToolStripMenuItem, Me.ShowToolStripMenuItem, Me.SettingsToolStripMenuItem, Me.ExitToolStripMenuItem})
        Me.cm.Name = "ContextMenuStrip1"
        Me.cm.Size = New System.Drawing.Size(271, 730)
        '
        'OpenControlPanelToolStripMenuItem
        '
        Me.OpenControlPanelToolStripMenuItem.Image = CType(resources.GetObject("OpenControlPanelToolStripMenuItem.Image"), System.Drawing.Image)
        Me.OpenControlPanelToolStripMenuItem.Name = "OpenControlPanelToolStripMenuItem"
        Me.OpenControlPanelToolStripMenuItem.Size = New System.Drawing.Size(270, 22)
        Me.OpenControlPanelToolStripMenuItem.Text = "Open Control Panel"
        Me.OpenControlPanelToolStripMenuItem.ToolTipText = "Open Control Panel"
        '
        'AccToolStripMenuItem
        '
        Me.AccToolStripMenuItem.Image = CType(resources.GetObject("AccToolStripMenuItem.Image"), System.Drawing.Image)
        Me.AccToolStripMenuItem.Name = "AccToolStripMenuItem"
        Me.AccToolStripMenuItem.Size = New System.Drawing.Size(270, 22)
        Me.AccToolStripMenuItem.Text = "Accessibility Controls"
        Me.AccToolStripMenuItem.ToolTipText = "Accessibility Controls"
        '
        'AddRemoveProgramsToolStripMenuItem
        '
        Me.AddRemoveProgramsToolStripMenuItem.Image = CType(resources.GetObject("AddRemoveProgramsToolStripMenuItem.Image"), System.Drawing.Image)
        Me.AddRemoveProgramsToolStripMenuItem.Name = "AddRemoveProgramsToolStripMenuItem"
        Me.AddRemoveProgramsToolStripMenuItem.Size = New System.Drawing.Size(270, 22)
        Me.AddRemoveProgramsToolStripMenuItem.Text = "Add/Remove Programs"
        Me.AddRemoveProgramsToolStripMenuItem.ToolTipText = "Add\Remove Programs"
        '
        'AddHardwareWizardToolStripMenuItem
        '
        Me.AddHardwareWizardToolStripMenuItem.Image = CType(resources.GetObject("AddHardwareWizardToolStripMenuItem.Image"), System.Drawing.Image)
        Me.AddHardwareWizardToolStripMenuItem.Name = "AddHardwareWizardToolStripMenuItem"
        Me.AddHardwareWizardToolStripMenuItem.Size = New System.Drawing.Size(270, 22)
        Me.AddHardwareWizardToolStripMenuItem.Text = "Add Hardware Wizard"
        Me.AddHardwareWizardToolStripMenuItem.ToolTipText = "Add Hardware Wizard"
        '
        'AutomaticUpdatesToolStripMenuItem
        '
        Me.AutomaticUpdatesToolStripMenuItem.Image = CType(resources.GetObject("AutomaticUpdatesToolStripMenuItem.Image"), System.Drawing.Image)
        Me.AutomaticUpdatesToolStripMenuItem.Name = "AutomaticUpdatesToolStripMenuItem"
        Me.AutomaticUpdatesToolStripMenuItem.Size = New System.Drawing.Size(270, 22)
        Me.AutomaticUpdatesToolStripMenuItem.Text = "Automatic Updates"
        Me.AutomaticUpdatesToolStripMenuItem.ToolTipText = "Automatic Updates"
        '
        'DateAndTimePropertiesToolStripMenuItem
        '
        Me.DateAndTimePropertiesToolStripMenuItem.Image = CType(resources.GetObject("DateAndTimePropertiesToolStripMenuItem.Image"), System.Drawing.Image)
        Me.DateAndTimePropertiesToolStripMenuItem.Name = "DateAndTimePropertiesToolStripMenuItem"
        Me.DateAndTimePropertiesToolStripMenuItem.Size = New System.Drawing.Size(270, 22)
        Me.DateAndTimePropertiesToolStripMenuItem.Text = "Date and Time Properties"
        Me.DateAndTimePropertiesToolStripMenuItem.ToolTipText = "Date & Time Properties"
        '
        'DirectXControlPanelToolStripMenuItem
        '
        Me.DirectXControlPanelToolStripMenuItem.Image = CType(resources.GetObject("DirectXControlPanelToolStripMenuItem.Image"), System.Drawing.Image)
        Me.DirectXControlPanelToolStripMenuItem.Name = "DirectXControlPanelToolStripMenuItem"
        Me.DirectXControlPanelToolStripMenuItem.Size = New System.Drawing.Size(270, 22)
        Me.DirectXControlPanelToolStripMenuItem.Text = "Direct X Control Panel"
        Me.DirectXControlPanelToolStripMenuItem.ToolTipText = "Direct X Control Panel"
        '
        'DisplayPropertiesToolStripMenuItem
        '
        Me.DisplayPropertiesToolStripMenuItem.Image = CType(resources.GetObject("DisplayPropertiesToolStripMenuItem.Image"), System.Drawing.Image)
        Me.DisplayPropertiesToolStripMenuItem.Name = "DisplayPropertiesToolStripMenuItem"
        Me.DisplayPropertiesToolStripMenuItem.Size = New System.Drawing.Size(270, 22)
        Me.DisplayPropertiesToolStripMenuItem.Text = "Display Properties"
        Me.DisplayPropertiesToolStripMenuItem.ToolTipText = "Display Properties"
        '
        'FindfastToolStripMenuItem
        '
        Me.FindfastToolStripMenuItem.Image = CType(resources.GetObject("FindfastToolStripMenuItem.Image"), System.Drawing.Image)
        Me.FindfastToolStripMenuItem.Name = "FindfastToolStripMenuItem"
        Me.FindfastToolStripMenuItem.Size = New System.Drawing.Size(270, 22)
        Me.FindfastToolStripMenuItem.Text = "Findfast"
        Me.FindfastToolStripMenuItem.ToolTipText = "Find Fast"
        '
        'GameControllersToolStripMenuItem
        '
        Me.GameControllersToolStripMenuItem.Image = CType(resources.GetObject("GameControllersToolStripMenuItem.Image"), System.Drawing.Image)
        Me.GameControllersToolStripMenuItem.Name = "GameControllersToolStripMenuItem"
        Me.GameControllersToolStripMenuItem.Size = New System.Drawing.Size(270, 22)
        Me.GameControllersToolStripMenuItem.Text = "Game Controllers"
        Me.GameControllersToolStripMenuItem.ToolTipText = "Game Controllers"
        '
        'InternetPropertiesToolStripMenuItem
        '
        Me.InternetPropertiesToolStripMenuItem.Image = CType(resources.GetObject("InternetPropertiesToolStripMenuItem.Image"), System.Drawing.Image)
        Me.InternetPropertiesToolStripMenuItem.Name = "InternetPropertiesToolStripMenuItem"
        Me.InternetPropertiesToolStripMenuItem.Size = New System.Drawing.Size(270, 22)
        Me.InternetPropertiesToolStripMenuItem.Text = "Internet Properties"
        Me.InternetPropertiesToolStripMenuItem.ToolTipText = "Internet Properties"
        '
        'JavaControlPanelIfInstalledToolStripMenuItem
        '
        Me.JavaControlPanelIfInstalledToolStripMenuItem.Image = CType(resources.GetObject("JavaControlPanelIfInstalledToolStripMenuItem.Image"), System.Drawing.Image)
        Me.JavaControlPanelIfInstalledToolStripMenuItem.Name = "JavaControlPanelIfInstalledToolStripMenuItem"
        Me.JavaControlPanelIfInstalledToolStripMenuItem.Size = New System.Drawing.Size(270, 22)
        Me.JavaControlPanelIfInstalledToolStripMenuItem.Text = "Java Control Panel (If Installed)"
        Me.JavaControlPanelIfInstalledToolStripMenuItem.ToolTipText = "Java Control Panel"
        '
        'MousePropertiesToolStripMenuItem
        '
        Me.MousePropertiesToolStripMenuItem.Image = CType(resources.GetObject("MousePropertiesToolStripMenuItem.Image"), System.Drawing.Image)
        Me.MousePropertiesToolStripMenuItem.Name = "MousePropertiesToolStripMenuItem"
        Me.MousePropertiesToolStripMenuItem.Size = New System.Drawing.Size(270, 22)
        Me.MousePropertiesToolStripMenuItem.Text = "Mouse Properties"
        Me.MousePropertiesToolStripMenuItem.ToolTipText = "Mouse Properties"
        '
        'NetworkConnectionsToolStripMenuItem
        '
        Me.NetworkConnectionsToolStripMenuItem.Image = CType(resources.GetObject("NetworkConnectionsToolStripMenuItem.Image"), System.Drawing.Image)
        Me.NetworkConnectionsToolStripMenuItem.Name = "NetworkConnectionsToolStripMenuItem"
        Me.NetworkConnectionsToolStripMenuItem.Size = New System.Drawing.Size(270, 22)
        Me.NetworkConnectionsToolStripMenuItem.Text = "Network Connections"
        Me.NetworkConnectionsToolStripMenuItem.ToolTipText = "Network Connections"
        '
        'NetworkSetupWizardToolStripMenuItem
        '
        Me.NetworkSetupWizardToolStripMenuItem.Image = CType(resources.GetObject("NetworkSetupWizardToolStripMenuItem.Image"), System.Drawing.Image)
        Me.NetworkSetupWizardToolStripMenuItem.Name = "NetworkSetupWizardToolStripMenuItem"
        Me.NetworkSetupWizardToolStripMenuItem.Size = New System.Drawing.Size(270, 22)
        Me.NetworkSetupWizardToolStripMenuItem.Text = "Network Setup Wizard"
        Me.NetworkSetupWizardToolStripMenuItem.ToolTipText = "Network Setup Tool"
        '
        'NviewDesktopManagerIfInstalledToolStripMenuItem
        '
        Me.NviewDesktopManagerIfInstalledToolStripMenuItem.Image = CType(resources.GetObject("NviewDesktopManagerIfInstalledToolStripMenuItem.Image"), System.Drawing.Image)
        Me.NviewDesktopManagerIfInstalledToolStripMenuItem.Name = "NviewDesktopManagerIfInstalledToolStripMenuItem"
        Me.NviewDesktopManagerIfInstalledToolStripMenuItem.Size = New System.Drawing.Size(270, 22)
        Me.NviewDesktopManagerIfInstalledToolStripMenuItem.Text = "Nview Desktop Manager (If Installed)"
        Me.NviewDesktopManagerIfInstalledToolStripMenuItem.ToolTipText = "NVidia View Desktop Manager"
        '
        'ODBCDataSourceAdministratorToolStripMenuItem
        '
        Me.ODBCDataSourceAdministratorToolStripMenuItem.Image = CType(resources.GetObject("ODBCDataSourceAdministratorToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ODBCDataSourceAdministratorToolStripMenuItem.Name = "ODBCDataSourceAdministratorToolStripMenuItem"
        Me.ODBCDataSourceAdministratorToolStripMenuItem.Size = New System.Drawing.Size(270, 22)
        Me.ODBCDataSourceAdministratorToolStripMenuItem.Text = "ODBC Data Source Administrator"
        Me.ODBCDataSourceAdministratorToolStripMenuItem.ToolTipText = "ODBC Data Source Administrator"
        '
        'OpensAC3FilterIfInstalledToolStripMenuItem
        '
        Me.OpensAC3FilterIfInstalledToolStripMenuItem.Image = CType(resources.GetObject("OpensAC3FilterIfInstalledToolStripMenuItem.Image"), System.Drawing.Image)
        Me.OpensAC3FilterIfInstalledToolStripMenuItem.Name = "OpensAC3FilterIfInstalledToolStripMenuItem"
        Me.OpensAC3FilterIfInstalledToolStripMenuItem.Size = New System.Drawing.Size(270, 22)
        Me.OpensAC3FilterIfInstalledToolStripMenuItem.Text = "Opens AC3 Filter (If Installed)"
        Me.OpensAC3FilterIfInstalledToolStripMenuItem.ToolTipText = "AC3 Fillter"
        '
        'PasswordPropertiesToolStripMenuItem
        '
        Me.PasswordPropertiesToolStripMenuItem.Image = CType(resources.GetObject("PasswordPropertiesToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PasswordPropertiesToolStripMenuItem.Name = "PasswordPropertiesToolStripMenuItem"
        Me.PasswordPropertiesToolStripMenuItem.Size = New System.Drawing.Size(270, 22)
        Me.PasswordPropertiesToolStripMenuItem.Text = "Password Properties"
        Me.PasswordPropertiesToolStripMenuItem.ToolTipText = "Password Properties"
        '
        'PhoneAndModemOptionsToolStripMenuItem
        '
        Me.PhoneAndModemOptionsToolStripMenuItem.Image = CType(resources.GetObject("PhoneAndModemOptionsToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PhoneAndModemOptionsToolStripMenuItem.Name = "PhoneAndModemOptionsToolStripMenuItem"
        Me.PhoneAndModemOptionsToolStripMenuItem.Size = New System.Drawing.Size(270, 22)
        Me.PhoneAndModemOptionsToolStripMenuItem.Text = "Phone and Modem Options"
        Me.PhoneAndModemOptionsToolStripMenuItem.ToolTipText = "Phone and Modem Options"
        '
        'PowerConfigurationToolStripMenuItem
        '
        Me.PowerConfigurationToolStripMenuItem.Image = CType(resources.GetObject("PowerConfigurationToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PowerConfigurationToolStripMenuItem.Name = "PowerConfigurationToolStripMenuItem"
        Me.PowerConfigurationToolStripMenuItem.Size = New System.Drawing.Size(270, 22)
        Me.PowerConfigurationToolStripMenuItem.Text = "Power Configuration"
        Me.PowerConfigurationToolStripMenuItem.ToolTipText = "Power Configuration"
        '
        'QuicktimeIfInstalledToolStripMenuItem
        '
        Me.QuicktimeIfInstalledToolStripMenuItem.Image = CType(resources.GetObject("QuicktimeIfInstalledToolStripMenuItem.Image"), System.Drawing.Image)
        Me.QuicktimeIfInstalledToolStripMenuItem.Name = "QuicktimeIfInstalledToolStripMenuItem"
        Me.QuicktimeIfInstalledToolStripMenuItem.Size = New System.Drawing.Size(270, 22)
        Me.QuicktimeIfInstalledToolStripMenuItem.Text = "Quicktime (If Installed)"
        Me.QuicktimeIfInstalledToolStripMenuItem.ToolTipText = "Quicktime Properties"
        '
        'RegionalSettingsToolStripMenuItem
        '
        Me.RegionalSettingsToolStripMenuItem.Image = CType(resources.GetObject("RegionalSettingsToolStripMenuItem.Image"), System.Drawing.Image)
        Me.RegionalSettingsToolStripMenuItem.Name = "RegionalSettingsToolStripMenuItem"
        Me.RegionalSettingsToolStripMenuItem.Size = New System.Drawing.Size(270, 22)
        Me.RegionalSettingsToolStripMenuItem.Text = "Regional Settings"
        Me.RegionalSettingsToolStripMenuItem.ToolTipText = "Regional Settings..."
        '
        'ScannersAndCamerasToolStripMenuItem
        '
        Me.ScannersAndCamerasToolStripMenuItem.Image = CType(resources.GetObject("ScannersAndCamerasToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ScannersAndCamerasToolStripMenuItem.Name = "ScannersAndCamerasToolStripMenuItem"
        Me.ScannersAndCamerasToolStripMenuItem.Size = New System.Drawing.Size(270, 22)
        Me.ScannersAndCamerasToolStripMenuItem.Text = "Scanners and Cameras"
        Me.ScannersAndCamerasToolStripMenuItem.ToolTipText = "Scanner & Camera Tool"
        '
        'SecurityCenterToolStripMenuItem
        '
        Me.SecurityCenterToolStripMenuItem.Image = CType(resources.GetObject("SecurityCenterToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SecurityCenterToolStripMenuItem.Name = "SecurityCenterToolStripMenuItem"
        Me.SecurityCenterToolStripMenuItem.Size = New System.Drawing.Size(270, 22)
        Me.SecurityCenterToolStripMenuItem.Text = "Security Center"
        Me.SecurityCenterToolStripMenuItem.ToolTipText = "Security Center"
        '
        'SystemPropertiesToolStripMenuItem
        '
        Me.SystemPropertiesToolStripMenuItem.Image = CType(resources.GetObject("SystemPropertiesToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SystemPropertiesToolStripMenuItem.Name = "SystemPropertiesToolStripMenuItem"
        Me.SystemPropertiesToolStripMenuItem.Size = New System.Drawing.Size(270, 22)
        Me.SystemPropertiesToolStripMenuItem.Text = "System Properties"
        Me.SystemPropertiesToolStripMenuItem.ToolTipText = "System Properties"
        '
        'UserAccountManagementToolStripMenuItem
        '
        Me.UserAccountManagementToolStripMenuItem.Image = CType(resources.GetObject("UserAccountManagementToolStripMenuItem.Image"), System.Drawing.Image)
        Me.UserAccountManagementToolStripMenuItem.Name = "UserAccountManagementToolStripMenuItem"
        Me.UserAccountManagementToolStripMenuItem.Size = New System.Drawing.Size(270, 22)
        Me.UserAccountManagementToolStripMenuItem.Text = "User Account Management"
        Me.UserAccountManagementToolStripMenuItem.ToolTipText = "User Account Management"
        '
        'WindowsFirewallToolStripMenuItem
        '
        Me.WindowsFirewallToolStripMenuItem.Image = CType(resources.GetObject("WindowsFirewallToolStripMenuItem.Image"), System.Drawing.Image)
        Me.WindowsFirewallToolStripMenuItem.Name = "WindowsFirewallToolStripMenuItem"
        Me.WindowsFirewallToolStripMenuItem.Size = New System.Drawing.Size(270, 22)
        Me.WindowsFirewallToolStripMenuItem.Text = "Windows Firewall"
        Me.WindowsFirewallToolStripMenuItem.ToolTipText = "Windows Firewall "
        '
        'SoundPropertiesToolStripMenuItem
        '
        Me.SoundPropertiesToolStripMenuItem.Image = CType(resources.GetObject("SoundPropertiesToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SoundPropertiesToolStripMenuItem.Name = "SoundPropertiesToolStripMenuItem"
        Me.SoundPropertiesToolStripMenuItem.Size = New System.Drawing.Size(270, 22)
        Me.SoundPropertiesToolStripMenuItem.Text = "Sound Properties"
        Me.SoundPropertiesToolStripMenuItem.ToolTipText = "Sound Properties"
        '
        'ShowToolStripMenuItem
        '
        Me.ShowToolStripMenuItem.Name = "ShowToolStripMenuItem"
        Me.ShowToolStripMenuItem.Size = New System.Drawing.Size(270, 22)
        Me.ShowToolStripMenuItem.Text = "Show in Sidebar!"
        Me.ShowToolStripMenuItem.ToolTipText = "Show in Sidebar"
        '
        'SettingsToolStripMenuItem
        '
        Me.SettingsToolStripMenuItem.Name = "SettingsToolStripMenuItem"
        Me.SettingsToolStripMenuItem.Size = New System.Drawing.Size(270, 22)
        Me.SettingsToolStripMenuItem.Text = "Settings..."
        Me.SettingsToolStripMenuItem.ToolTipText = "Settings"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(270, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        Me.ExitToolStripMenuItem.ToolTipText = "Exit the Windows Control"
        '
        'NotifyIcon1
        '
        Me.NotifyIcon1.BalloonTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.NotifyIcon1.BalloonTipText = "Control all your Windows easily! Click here to start"
        Me.NotifyIcon1.BalloonTipTitle = "Welcome to Windows Control"
        Me.NotifyIcon1.ContextMenuStrip = Me.cm
        Me.NotifyIcon1.Text = "NotifyIcon1"
        Me.NotifyIcon1.Visible = True
        '
        'mainfrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(318, 47)
        Me.ContextMenuStrip = Me.cm
        Me.Enabled = False
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "mainfrm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "MyCPL"
        Me.WindowState = System.Windows.Forms.FormWindowState.Minimized
        Me.cm.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents cm As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents OpenControlPanelToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AccToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddHardwareWizardToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddRemoveProgramsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AutomaticUpdatesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DateAndTimePropertiesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DirectXControlPanelToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DisplayPropertiesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FindfastToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GameControllersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InternetPropertiesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents JavaControlPanelIfInstalledToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MousePropertiesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NetworkConnectionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NetworkSetupWizardToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NviewDesktopManagerIfInstalledToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ODBCDataSourceAdministratorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpensAC3FilterIfInstalledToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PasswordPropertiesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PhoneAndModemOptionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PowerConfigurationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents QuicktimeIfInstalledToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RegionalSettingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ScannersAndCamerasToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SecurityCenterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SystemPropertiesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UserAccountManagementToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WindowsFirewallToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SoundPropertiesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShowToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NotifyIcon1 As System.Windows.Forms.NotifyIcon
    Friend WithEvents SettingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
