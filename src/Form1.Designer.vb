<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenDVDBDROMToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BootDVDBDROOMNoXMBToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BootFromISOToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RunELFToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveDVDBDROMImageToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.LoadStateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveSlot1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveStateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.PatchesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Patches1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GameFixesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GameFixes1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SwithToFullscreenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StopEmulationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConfigurationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrefrencesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PS3VirtualHDToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PS3ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MemoryCardsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.GraphicsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CoreGSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PluginToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AudioToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SoundCardToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AudioSettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ControllerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KeyboardToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ControllerToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.NetworkToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PSNToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.USBDevicesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KernelOptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContentsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CompatibilityListToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RegisterPSNIDToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutESXToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.ConfigurationToolStripMenuItem, Me.AboutToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(519, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenDVDBDROMToolStripMenuItem, Me.BootDVDBDROOMNoXMBToolStripMenuItem, Me.BootFromISOToolStripMenuItem, Me.RunELFToolStripMenuItem, Me.SaveDVDBDROMImageToolStripMenuItem1, Me.ToolStripSeparator1, Me.LoadStateToolStripMenuItem, Me.SaveStateToolStripMenuItem, Me.ToolStripSeparator2, Me.PatchesToolStripMenuItem, Me.GameFixesToolStripMenuItem, Me.SwithToFullscreenToolStripMenuItem, Me.StopEmulationToolStripMenuItem, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(38, 20)
        Me.FileToolStripMenuItem.Text = "ESX"
        '
        'OpenDVDBDROMToolStripMenuItem
        '
        Me.OpenDVDBDROMToolStripMenuItem.Name = "OpenDVDBDROMToolStripMenuItem"
        Me.OpenDVDBDROMToolStripMenuItem.Size = New System.Drawing.Size(236, 22)
        Me.OpenDVDBDROMToolStripMenuItem.Text = "Boot DVD/BDROM"
        '
        'BootDVDBDROOMNoXMBToolStripMenuItem
        '
        Me.BootDVDBDROOMNoXMBToolStripMenuItem.Name = "BootDVDBDROOMNoXMBToolStripMenuItem"
        Me.BootDVDBDROOMNoXMBToolStripMenuItem.Size = New System.Drawing.Size(236, 22)
        Me.BootDVDBDROOMNoXMBToolStripMenuItem.Text = "Boot DVD/BDROOM (No XMB)"
        '
        'BootFromISOToolStripMenuItem
        '
        Me.BootFromISOToolStripMenuItem.Name = "BootFromISOToolStripMenuItem"
        Me.BootFromISOToolStripMenuItem.Size = New System.Drawing.Size(236, 22)
        Me.BootFromISOToolStripMenuItem.Text = "Boot from ISO"
        '
        'RunELFToolStripMenuItem
        '
        Me.RunELFToolStripMenuItem.Name = "RunELFToolStripMenuItem"
        Me.RunELFToolStripMenuItem.Size = New System.Drawing.Size(236, 22)
        Me.RunELFToolStripMenuItem.Text = "Run ELF"
        '
        'SaveDVDBDROMImageToolStripMenuItem1
        '
        Me.SaveDVDBDROMImageToolStripMenuItem1.Name = "SaveDVDBDROMImageToolStripMenuItem1"
        Me.SaveDVDBDROMImageToolStripMenuItem1.Size = New System.Drawing.Size(236, 22)
        Me.SaveDVDBDROMImageToolStripMenuItem1.Text = "Save DVD/BDROM Image"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(233, 6)
        '
        'LoadStateToolStripMenuItem
        '
        Me.LoadStateToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SaveSlot1ToolStripMenuItem})
        Me.LoadStateToolStripMenuItem.Name = "LoadStateToolStripMenuItem"
        Me.LoadStateToolStripMenuItem.Size = New System.Drawing.Size(236, 22)
        Me.LoadStateToolStripMenuItem.Text = "Load State"
        '
        'SaveSlot1ToolStripMenuItem
        '
        Me.SaveSlot1ToolStripMenuItem.Name = "SaveSlot1ToolStripMenuItem"
        Me.SaveSlot1ToolStripMenuItem.Size = New System.Drawing.Size(130, 22)
        Me.SaveSlot1ToolStripMenuItem.Text = "Save Slot 1"
        '
        'SaveStateToolStripMenuItem
        '
        Me.SaveStateToolStripMenuItem.Name = "SaveStateToolStripMenuItem"
        Me.SaveStateToolStripMenuItem.Size = New System.Drawing.Size(236, 22)
        Me.SaveStateToolStripMenuItem.Text = "Save State"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(233, 6)
        '
        'PatchesToolStripMenuItem
        '
        Me.PatchesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Patches1ToolStripMenuItem})
        Me.PatchesToolStripMenuItem.Name = "PatchesToolStripMenuItem"
        Me.PatchesToolStripMenuItem.Size = New System.Drawing.Size(236, 22)
        Me.PatchesToolStripMenuItem.Text = "Patches"
        '
        'Patches1ToolStripMenuItem
        '
        Me.Patches1ToolStripMenuItem.Name = "Patches1ToolStripMenuItem"
        Me.Patches1ToolStripMenuItem.Size = New System.Drawing.Size(80, 22)
        Me.Patches1ToolStripMenuItem.Text = "1"
        '
        'GameFixesToolStripMenuItem
        '
        Me.GameFixesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GameFixes1ToolStripMenuItem})
        Me.GameFixesToolStripMenuItem.Name = "GameFixesToolStripMenuItem"
        Me.GameFixesToolStripMenuItem.Size = New System.Drawing.Size(236, 22)
        Me.GameFixesToolStripMenuItem.Text = "Game Fixes"
        '
        'GameFixes1ToolStripMenuItem
        '
        Me.GameFixes1ToolStripMenuItem.Name = "GameFixes1ToolStripMenuItem"
        Me.GameFixes1ToolStripMenuItem.Size = New System.Drawing.Size(80, 22)
        Me.GameFixes1ToolStripMenuItem.Text = "1"
        '
        'SwithToFullscreenToolStripMenuItem
        '
        Me.SwithToFullscreenToolStripMenuItem.Name = "SwithToFullscreenToolStripMenuItem"
        Me.SwithToFullscreenToolStripMenuItem.Size = New System.Drawing.Size(236, 22)
        Me.SwithToFullscreenToolStripMenuItem.Text = "Swith To Fullscreen"
        '
        'StopEmulationToolStripMenuItem
        '
        Me.StopEmulationToolStripMenuItem.Name = "StopEmulationToolStripMenuItem"
        Me.StopEmulationToolStripMenuItem.Size = New System.Drawing.Size(236, 22)
        Me.StopEmulationToolStripMenuItem.Text = "Stop Emulation"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(236, 22)
        Me.ExitToolStripMenuItem.Text = "Exit ESX"
        '
        'ConfigurationToolStripMenuItem
        '
        Me.ConfigurationToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PrefrencesToolStripMenuItem, Me.PS3VirtualHDToolStripMenuItem, Me.PS3ToolStripMenuItem, Me.MemoryCardsToolStripMenuItem, Me.ToolStripSeparator3, Me.GraphicsToolStripMenuItem, Me.AudioToolStripMenuItem, Me.ControllerToolStripMenuItem, Me.NetworkToolStripMenuItem, Me.USBDevicesToolStripMenuItem, Me.KernelOptionsToolStripMenuItem})
        Me.ConfigurationToolStripMenuItem.Name = "ConfigurationToolStripMenuItem"
        Me.ConfigurationToolStripMenuItem.Size = New System.Drawing.Size(93, 20)
        Me.ConfigurationToolStripMenuItem.Text = "Configuration"
        '
        'PrefrencesToolStripMenuItem
        '
        Me.PrefrencesToolStripMenuItem.Name = "PrefrencesToolStripMenuItem"
        Me.PrefrencesToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.PrefrencesToolStripMenuItem.Text = "Prefrences"
        '
        'PS3VirtualHDToolStripMenuItem
        '
        Me.PS3VirtualHDToolStripMenuItem.Name = "PS3VirtualHDToolStripMenuItem"
        Me.PS3VirtualHDToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.PS3VirtualHDToolStripMenuItem.Text = "PS3 Virtual HD"
        '
        'PS3ToolStripMenuItem
        '
        Me.PS3ToolStripMenuItem.Name = "PS3ToolStripMenuItem"
        Me.PS3ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.PS3ToolStripMenuItem.Text = "XMB Settings"
        '
        'MemoryCardsToolStripMenuItem
        '
        Me.MemoryCardsToolStripMenuItem.Name = "MemoryCardsToolStripMenuItem"
        Me.MemoryCardsToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.MemoryCardsToolStripMenuItem.Text = "Saved Games"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(149, 6)
        '
        'GraphicsToolStripMenuItem
        '
        Me.GraphicsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CoreGSToolStripMenuItem, Me.PluginToolStripMenuItem})
        Me.GraphicsToolStripMenuItem.Name = "GraphicsToolStripMenuItem"
        Me.GraphicsToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.GraphicsToolStripMenuItem.Text = "Graphics"
        '
        'CoreGSToolStripMenuItem
        '
        Me.CoreGSToolStripMenuItem.Name = "CoreGSToolStripMenuItem"
        Me.CoreGSToolStripMenuItem.Size = New System.Drawing.Size(116, 22)
        Me.CoreGSToolStripMenuItem.Text = "Core GS"
        '
        'PluginToolStripMenuItem
        '
        Me.PluginToolStripMenuItem.Name = "PluginToolStripMenuItem"
        Me.PluginToolStripMenuItem.Size = New System.Drawing.Size(116, 22)
        Me.PluginToolStripMenuItem.Text = "Plugin"
        '
        'AudioToolStripMenuItem
        '
        Me.AudioToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SoundCardToolStripMenuItem, Me.AudioSettingsToolStripMenuItem})
        Me.AudioToolStripMenuItem.Name = "AudioToolStripMenuItem"
        Me.AudioToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.AudioToolStripMenuItem.Text = "Audio"
        '
        'SoundCardToolStripMenuItem
        '
        Me.SoundCardToolStripMenuItem.Name = "SoundCardToolStripMenuItem"
        Me.SoundCardToolStripMenuItem.Size = New System.Drawing.Size(151, 22)
        Me.SoundCardToolStripMenuItem.Text = "Sound Card"
        '
        'AudioSettingsToolStripMenuItem
        '
        Me.AudioSettingsToolStripMenuItem.Name = "AudioSettingsToolStripMenuItem"
        Me.AudioSettingsToolStripMenuItem.Size = New System.Drawing.Size(151, 22)
        Me.AudioSettingsToolStripMenuItem.Text = "Audio Settings"
        '
        'ControllerToolStripMenuItem
        '
        Me.ControllerToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.KeyboardToolStripMenuItem, Me.ControllerToolStripMenuItem1})
        Me.ControllerToolStripMenuItem.Name = "ControllerToolStripMenuItem"
        Me.ControllerToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.ControllerToolStripMenuItem.Text = "Controller"
        '
        'KeyboardToolStripMenuItem
        '
        Me.KeyboardToolStripMenuItem.Name = "KeyboardToolStripMenuItem"
        Me.KeyboardToolStripMenuItem.Size = New System.Drawing.Size(165, 22)
        Me.KeyboardToolStripMenuItem.Text = "Keyboard/Mouse"
        '
        'ControllerToolStripMenuItem1
        '
        Me.ControllerToolStripMenuItem1.Name = "ControllerToolStripMenuItem1"
        Me.ControllerToolStripMenuItem1.Size = New System.Drawing.Size(165, 22)
        Me.ControllerToolStripMenuItem1.Text = "Controller"
        '
        'NetworkToolStripMenuItem
        '
        Me.NetworkToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PSNToolStripMenuItem})
        Me.NetworkToolStripMenuItem.Name = "NetworkToolStripMenuItem"
        Me.NetworkToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.NetworkToolStripMenuItem.Text = "Network"
        '
        'PSNToolStripMenuItem
        '
        Me.PSNToolStripMenuItem.Name = "PSNToolStripMenuItem"
        Me.PSNToolStripMenuItem.Size = New System.Drawing.Size(96, 22)
        Me.PSNToolStripMenuItem.Text = "PSN"
        '
        'USBDevicesToolStripMenuItem
        '
        Me.USBDevicesToolStripMenuItem.Name = "USBDevicesToolStripMenuItem"
        Me.USBDevicesToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.USBDevicesToolStripMenuItem.Text = "USB Devices"
        '
        'KernelOptionsToolStripMenuItem
        '
        Me.KernelOptionsToolStripMenuItem.Name = "KernelOptionsToolStripMenuItem"
        Me.KernelOptionsToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.KernelOptionsToolStripMenuItem.Text = "Kernel Options"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HelpToolStripMenuItem, Me.CompatibilityListToolStripMenuItem, Me.RegisterPSNIDToolStripMenuItem, Me.AboutESXToolStripMenuItem})
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(52, 20)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ContentsToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'ContentsToolStripMenuItem
        '
        Me.ContentsToolStripMenuItem.Name = "ContentsToolStripMenuItem"
        Me.ContentsToolStripMenuItem.Size = New System.Drawing.Size(122, 22)
        Me.ContentsToolStripMenuItem.Text = "Contents"
        '
        'CompatibilityListToolStripMenuItem
        '
        Me.CompatibilityListToolStripMenuItem.Name = "CompatibilityListToolStripMenuItem"
        Me.CompatibilityListToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.CompatibilityListToolStripMenuItem.Text = "Compatibility List"
        '
        'RegisterPSNIDToolStripMenuItem
        '
        Me.RegisterPSNIDToolStripMenuItem.Name = "RegisterPSNIDToolStripMenuItem"
        Me.RegisterPSNIDToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.RegisterPSNIDToolStripMenuItem.Text = "Register PSN ID"
        '
        'AboutESXToolStripMenuItem
        '
        Me.AboutESXToolStripMenuItem.Name = "AboutESXToolStripMenuItem"
        Me.AboutESXToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.AboutESXToolStripMenuItem.Text = "About ESX"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(519, 312)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form1"
        Me.Text = "Emulation Station X 0.9.7"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ConfigurationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrefrencesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PS3VirtualHDToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PS3ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MemoryCardsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GraphicsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CoreGSToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PluginToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AudioToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SoundCardToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AudioSettingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ControllerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KeyboardToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ControllerToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContentsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutESXToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RegisterPSNIDToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenDVDBDROMToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BootDVDBDROOMNoXMBToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RunELFToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents LoadStateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveSlot1ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveStateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PatchesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Patches1ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GameFixesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GameFixes1ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StopEmulationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NetworkToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PSNToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents USBDevicesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KernelOptionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SwithToFullscreenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CompatibilityListToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BootFromISOToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveDVDBDROMImageToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem

End Class
