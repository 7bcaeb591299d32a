Imports GaldaNex.Email
Imports GaldaNex.Utilities
Imports Microsoft.Win32
Imports System
Imports System.Data
Imports System.ComponentModel
Imports System.Security.AccessControl
Imports System.Text
Imports System.Windows.Forms
Imports System.Drawing

#Region "Form Level Variables"

Partial Public Class frmRegister
    Inherits System.Windows.Forms.Form

#Region "Register Form Section"
#Region " Windows Form Designer generated code "

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart7()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmRegister))
        Me.RadioButton29.Image = CType(resources.GetObject("RadioButton29.Image"), System.Drawing.Image)
        Me.RadioButton29.ImageAlign = CType(resources.GetObject("RadioButton29.ImageAlign"), System.Drawing.ContentAlignment)
        Me.RadioButton29.ImageIndex = CType(resources.GetObject("RadioButton29.ImageIndex"), Integer)
        Me.RadioButton29.ImeMode = CType(resources.GetObject("RadioButton29.ImeMode"), System.Windows.Forms.ImeMode)
        Me.RadioButton29.Location = CType(resources.GetObject("RadioButton29.Location"), System.Drawing.Point)
        Me.RadioButton29.Name = "RadioButton29"
        Me.RadioButton29.RightToLeft = CType(resources.GetObject("RadioButton29.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.hpWindow.SetShowHelp(Me.RadioButton29, CType(resources.GetObject("RadioButton29.ShowHelp"), Boolean))
        Me.RadioButton29.Size = CType(resources.GetObject("RadioButton29.Size"), System.Drawing.Size)
        Me.RadioButton29.TabIndex = CType(resources.GetObject("RadioButton29.TabIndex"), Integer)
        Me.RadioButton29.Text = resources.GetString("RadioButton29.Text")
        Me.RadioButton29.TextAlign = CType(resources.GetObject("RadioButton29.TextAlign"), System.Drawing.ContentAlignment)
        Me.RadioButton29.Visible = CType(resources.GetObject("RadioButton29.Visible"), Boolean)
        '
        'RadioButton32
        '
        Me.RadioButton32.AccessibleDescription = resources.GetString("RadioButton32.AccessibleDescription")
        Me.RadioButton32.AccessibleName = resources.GetString("RadioButton32.AccessibleName")
        Me.RadioButton32.Anchor = CType(resources.GetObject("RadioButton32.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.RadioButton32.Appearance = CType(resources.GetObject("RadioButton32.Appearance"), System.Windows.Forms.Appearance)
        Me.RadioButton32.BackgroundImage = CType(resources.GetObject("RadioButton32.BackgroundImage"), System.Drawing.Image)
        Me.RadioButton32.CheckAlign = CType(resources.GetObject("RadioButton32.CheckAlign"), System.Drawing.ContentAlignment)
        Me.RadioButton32.Dock = CType(resources.GetObject("RadioButton32.Dock"), System.Windows.Forms.DockStyle)
        Me.RadioButton32.Enabled = CType(resources.GetObject("RadioButton32.Enabled"), Boolean)
        Me.RadioButton32.FlatStyle = CType(resources.GetObject("RadioButton32.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.RadioButton32.Font = CType(resources.GetObject("RadioButton32.Font"), System.Drawing.Font)
        Me.hpWindow.SetHelpKeyword(Me.RadioButton32, resources.GetString("RadioButton32.HelpKeyword"))
        Me.hpWindow.SetHelpNavigator(Me.RadioButton32, CType(resources.GetObject("RadioButton32.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.hpWindow.SetHelpString(Me.RadioButton32, resources.GetString("RadioButton32.HelpString"))
        Me.RadioButton32.Image = CType(resources.GetObject("RadioButton32.Image"), System.Drawing.Image)
        Me.RadioButton32.ImageAlign = CType(resources.GetObject("RadioButton32.ImageAlign"), System.Drawing.ContentAlignment)
        Me.RadioButton32.ImageIndex = CType(resources.GetObject("RadioButton32.ImageIndex"), Integer)
        Me.RadioButton32.ImeMode = CType(resources.GetObject("RadioButton32.ImeMode"), System.Windows.Forms.ImeMode)
        Me.RadioButton32.Location = CType(resources.GetObject("RadioButton32.Location"), System.Drawing.Point)
        Me.RadioButton32.Name = "RadioButton32"
        Me.RadioButton32.RightToLeft = CType(resources.GetObject("RadioButton32.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.hpWindow.SetShowHelp(Me.RadioButton32, CType(resources.GetObject("RadioButton32.ShowHelp"), Boolean))
        Me.RadioButton32.Size = CType(resources.GetObject("RadioButton32.Size"), System.Drawing.Size)
        Me.RadioButton32.TabIndex = CType(resources.GetObject("RadioButton32.TabIndex"), Integer)
        Me.RadioButton32.Text = resources.GetString("RadioButton32.Text")
        Me.RadioButton32.TextAlign = CType(resources.GetObject("RadioButton32.TextAlign"), System.Drawing.ContentAlignment)
        Me.RadioButton32.Visible = CType(resources.GetObject("RadioButton32.Visible"), Boolean)
        '
        'RadioButton36
        '
        Me.RadioButton36.AccessibleDescription = resources.GetString("RadioButton36.AccessibleDescription")
        Me.RadioButton36.AccessibleName = resources.GetString("RadioButton36.AccessibleName")
        Me.RadioButton36.Anchor = CType(resources.GetObject("RadioButton36.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.RadioButton36.Appearance = CType(resources.GetObject("RadioButton36.Appearance"), System.Windows.Forms.Appearance)
        Me.RadioButton36.BackgroundImage = CType(resources.GetObject("RadioButton36.BackgroundImage"), System.Drawing.Image)
        Me.RadioButton36.CheckAlign = CType(resources.GetObject("RadioButton36.CheckAlign"), System.Drawing.ContentAlignment)
        Me.RadioButton36.Dock = CType(resources.GetObject("RadioButton36.Dock"), System.Windows.Forms.DockStyle)
        Me.RadioButton36.Enabled = CType(resources.GetObject("RadioButton36.Enabled"), Boolean)
        Me.RadioButton36.FlatStyle = CType(resources.GetObject("RadioButton36.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.RadioButton36.Font = CType(resources.GetObject("RadioButton36.Font"), System.Drawing.Font)
        Me.hpWindow.SetHelpKeyword(Me.RadioButton36, resources.GetString("RadioButton36.HelpKeyword"))
        Me.hpWindow.SetHelpNavigator(Me.RadioButton36, CType(resources.GetObject("RadioButton36.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.hpWindow.SetHelpString(Me.RadioButton36, resources.GetString("RadioButton36.HelpString"))
        Me.RadioButton36.Image = CType(resources.GetObject("RadioButton36.Image"), System.Drawing.Image)
        Me.RadioButton36.ImageAlign = CType(resources.GetObject("RadioButton36.ImageAlign"), System.Drawing.ContentAlignment)
        Me.RadioButton36.ImageIndex = CType(resources.GetObject("RadioButton36.ImageIndex"), Integer)
        Me.RadioButton36.ImeMode = CType(resources.GetObject("RadioButton36.ImeMode"), System.Windows.Forms.ImeMode)
        Me.RadioButton36.Location = CType(resources.GetObject("RadioButton36.Location"), System.Drawing.Point)
        Me.RadioButton36.Name = "RadioButton36"
        Me.RadioButton36.RightToLeft = CType(resources.GetObject("RadioButton36.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.hpWindow.SetShowHelp(Me.RadioButton36, CType(resources.GetObject("RadioButton36.ShowHelp"), Boolean))
        Me.RadioButton36.Size = CType(resources.GetObject("RadioButton36.Size"), System.Drawing.Size)
        Me.RadioButton36.TabIndex = CType(resources.GetObject("RadioButton36.TabIndex"), Integer)
        Me.RadioButton36.Text = resources.GetString("RadioButton36.Text")
        Me.RadioButton36.TextAlign = CType(resources.GetObject("RadioButton36.TextAlign"), System.Drawing.ContentAlignment)
        Me.RadioButton36.Visible = CType(resources.GetObject("RadioButton36.Visible"), Boolean)
        '
        'tbpUsing
        '
        Me.tbpUsing.AccessibleDescription = resources.GetString("tbpUsing.AccessibleDescription")
        Me.tbpUsing.AccessibleName = resources.GetString("tbpUsing.AccessibleName")
        Me.tbpUsing.AutoScroll = CType(resources.GetObject("tbpUsing.AutoScroll"), Boolean)
        Me.tbpUsing.AutoScrollMargin = CType(resources.GetObject("tbpUsing.AutoScrollMargin"), System.Drawing.Size)
        Me.tbpUsing.AutoScrollMinSize = CType(resources.GetObject("tbpUsing.AutoScrollMinSize"), System.Drawing.Size)
        Me.tbpUsing.Controls.Add(Me.CheckBox11)
        Me.tbpUsing.Controls.Add(Me.Label19)
        Me.tbpUsing.Controls.Add(Me.CheckBox12)
        Me.tbpUsing.Controls.Add(Me.CheckBox13)
        Me.tbpUsing.Controls.Add(Me.CheckBox14)
        Me.tbpUsing.Controls.Add(Me.CheckBox15)
        Me.tbpUsing.Controls.Add(Me.CheckBox16)
        Me.tbpUsing.Controls.Add(Me.CheckBox17)
        Me.tbpUsing.Controls.Add(Me.CheckBox18)
        Me.tbpUsing.Controls.Add(Me.TextBox7)
        Me.tbpUsing.Controls.Add(Me.CheckBox19)
        Me.tbpUsing.Controls.Add(Me.CheckBox20)
        Me.tbpUsing.Enabled = CType(resources.GetObject("tbpUsing.Enabled"), Boolean)
        Me.tbpUsing.Font = CType(resources.GetObject("tbpUsing.Font"), System.Drawing.Font)
        Me.hpWindow.SetHelpKeyword(Me.tbpUsing, resources.GetString("tbpUsing.HelpKeyword"))
        Me.hpWindow.SetHelpNavigator(Me.tbpUsing, CType(resources.GetObject("tbpUsing.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.hpWindow.SetHelpString(Me.tbpUsing, resources.GetString("tbpUsing.HelpString"))
        Me.tbpUsing.ImeMode = CType(resources.GetObject("tbpUsing.ImeMode"), System.Windows.Forms.ImeMode)
        Me.tbpUsing.Location = CType(resources.GetObject("tbpUsing.Location"), System.Drawing.Point)
        Me.tbpUsing.Name = "tbpUsing"
        Me.tbpUsing.RightToLeft = CType(resources.GetObject("tbpUsing.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.hpWindow.SetShowHelp(Me.tbpUsing, CType(resources.GetObject("tbpUsing.ShowHelp"), Boolean))
        Me.tbpUsing.Size = CType(resources.GetObject("tbpUsing.Size"), System.Drawing.Size)
        '
        'CheckBox11
        '
        Me.CheckBox11.AccessibleDescription = resources.GetString("CheckBox11.AccessibleDescription")
        Me.CheckBox11.AccessibleName = resources.GetString("CheckBox11.AccessibleName")
        Me.CheckBox11.Anchor = CType(resources.GetObject("CheckBox11.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CheckBox11.Appearance = CType(resources.GetObject("CheckBox11.Appearance"), System.Windows.Forms.Appearance)
        Me.CheckBox11.BackgroundImage = CType(resources.GetObject("CheckBox11.BackgroundImage"), System.Drawing.Image)
        Me.CheckBox11.CheckAlign = CType(resources.GetObject("CheckBox11.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CheckBox11.Dock = CType(resources.GetObject("CheckBox11.Dock"), System.Windows.Forms.DockStyle)
        Me.CheckBox11.Enabled = CType(resources.GetObject("CheckBox11.Enabled"), Boolean)
        Me.CheckBox11.FlatStyle = CType(resources.GetObject("CheckBox11.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CheckBox11.Font = CType(resources.GetObject("CheckBox11.Font"), System.Drawing.Font)
        Me.hpWindow.SetHelpKeyword(Me.CheckBox11, resources.GetString("CheckBox11.HelpKeyword"))
        Me.hpWindow.SetHelpNavigator(Me.CheckBox11, CType(resources.GetObject("CheckBox11.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.hpWindow.SetHelpString(Me.CheckBox11, resources.GetString("CheckBox11.HelpString"))
        Me.CheckBox11.Image = CType(resources.GetObject("CheckBox11.Image"), System.Drawing.Image)
        Me.CheckBox11.ImageAlign = CType(resources.GetObject("CheckBox11.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CheckBox11.ImageIndex = CType(resources.GetObject("CheckBox11.ImageIndex"), Integer)
        Me.CheckBox11.ImeMode = CType(resources.GetObject("CheckBox11.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CheckBox11.Location = CType(resources.GetObject("CheckBox11.Location"), System.Drawing.Point)
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.RightToLeft = CType(resources.GetObject("CheckBox11.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.hpWindow.SetShowHelp(Me.CheckBox11, CType(resources.GetObject("CheckBox11.ShowHelp"), Boolean))
        Me.CheckBox11.Size = CType(resources.GetObject("CheckBox11.Size"), System.Drawing.Size)
        Me.CheckBox11.TabIndex = CType(resources.GetObject("CheckBox11.TabIndex"), Integer)
        Me.CheckBox11.Text = resources.GetString("CheckBox11.Text")
        Me.CheckBox11.TextAlign = CType(resources.GetObject("CheckBox11.TextAlign"), System.Drawing.ContentAlignment)
        Me.CheckBox11.Visible = CType(resources.GetObject("CheckBox11.Visible"), Boolean)
        '
        'Label19
        '
        Me.Label19.AccessibleDescription = resources.GetString("Label19.AccessibleDescription")
        Me.Label19.AccessibleName = resources.GetString("Label19.AccessibleName")
        Me.Label19.Anchor = CType(resources.GetObject("Label19.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label19.AutoSize = CType(resources.GetObject("Label19.AutoSize"), Boolean)
        Me.Label19.Dock = CType(resources.GetObject("Label19.Dock"), System.Windows.Forms.DockStyle)
        Me.Label19.Enabled = CType(resources.GetObject("Label19.Enabled"), Boolean)
        Me.Label19.Font = CType(resources.GetObject("Label19.Font"), System.Drawing.Font)
        Me.hpWindow.SetHelpKeyword(Me.Label19, resources.GetString("Label19.HelpKeyword"))
        Me.hpWindow.SetHelpNavigator(Me.Label19, CType(resources.GetObject("Label19.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.hpWindow.SetHelpString(Me.Label19, resources.GetString("Label19.HelpString"))
        Me.Label19.Image = CType(resources.GetObject("Label19.Image"), System.Drawing.Image)
        Me.Label19.ImageAlign = CType(resources.GetObject("Label19.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label19.ImageIndex = CType(resources.GetObject("Label19.ImageIndex"), Integer)
        Me.Label19.ImeMode = CType(resources.GetObject("Label19.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label19.Location = CType(resources.GetObject("Label19.Location"), System.Drawing.Point)
        Me.Label19.Name = "Label19"
        Me.Label19.RightToLeft = CType(resources.GetObject("Label19.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.hpWindow.SetShowHelp(Me.Label19, CType(resources.GetObject("Label19.ShowHelp"), Boolean))
        Me.Label19.Size = CType(resources.GetObject("Label19.Size"), System.Drawing.Size)
        Me.Label19.TabIndex = CType(resources.GetObject("Label19.TabIndex"), Integer)
        Me.Label19.Text = resources.GetString("Label19.Text")
        Me.Label19.TextAlign = CType(resources.GetObject("Label19.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label19.Visible = CType(resources.GetObject("Label19.Visible"), Boolean)
        '
        'CheckBox12
        '
        Me.CheckBox12.AccessibleDescription = resources.GetString("CheckBox12.AccessibleDescription")
        Me.CheckBox12.AccessibleName = resources.GetString("CheckBox12.AccessibleName")
        Me.CheckBox12.Anchor = CType(resources.GetObject("CheckBox12.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CheckBox12.Appearance = CType(resources.GetObject("CheckBox12.Appearance"), System.Windows.Forms.Appearance)
        Me.CheckBox12.BackgroundImage = CType(resources.GetObject("CheckBox12.BackgroundImage"), System.Drawing.Image)
        Me.CheckBox12.CheckAlign = CType(resources.GetObject("CheckBox12.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CheckBox12.Dock = CType(resources.GetObject("CheckBox12.Dock"), System.Windows.Forms.DockStyle)
        Me.CheckBox12.Enabled = CType(resources.GetObject("CheckBox12.Enabled"), Boolean)
        Me.CheckBox12.FlatStyle = CType(resources.GetObject("CheckBox12.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CheckBox12.Font = CType(resources.GetObject("CheckBox12.Font"), System.Drawing.Font)
        Me.hpWindow.SetHelpKeyword(Me.CheckBox12, resources.GetString("CheckBox12.HelpKeyword"))
        Me.hpWindow.SetHelpNavigator(Me.CheckBox12, CType(resources.GetObject("CheckBox12.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.hpWindow.SetHelpString(Me.CheckBox12, resources.GetString("CheckBox12.HelpString"))
        Me.CheckBox12.Image = CType(resources.GetObject("CheckBox12.Image"), System.Drawing.Image)
        Me.CheckBox12.ImageAlign = CType(resources.GetObject("CheckBox12.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CheckBox12.ImageIndex = CType(resources.GetObject("CheckBox12.ImageIndex"), Integer)
        Me.CheckBox12.ImeMode = CType(resources.GetObject("CheckBox12.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CheckBox12.Location = CType(resources.GetObject("CheckBox12.Location"), System.Drawing.Point)
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.RightToLeft = CType(resources.GetObject("CheckBox12.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.hpWindow.SetShowHelp(Me.CheckBox12, CType(resources.GetObject("CheckBox12.ShowHelp"), Boolean))
        Me.CheckBox12.Size = CType(resources.GetObject("CheckBox12.Size"), System.Drawing.Size)
        Me.CheckBox12.TabIndex = CType(resources.GetObject("CheckBox12.TabIndex"), Integer)
        Me.CheckBox12.Text = resources.GetString("CheckBox12.Text")
        Me.CheckBox12.TextAlign = CType(resources.GetObject("CheckBox12.TextAlign"), System.Drawing.ContentAlignment)
        Me.CheckBox12.Visible = CType(resources.GetObject("CheckBox12.Visible"), Boolean)
        '
        'CheckBox13
        '
        Me.CheckBox13.AccessibleDescription = resources.GetString("CheckBox13.AccessibleDescription")
        Me.CheckBox13.AccessibleName = resources.GetString("CheckBox13.AccessibleName")
        Me.CheckBox13.Anchor = CType(resources.GetObject("CheckBox13.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CheckBox13.Appearance = CType(resources.GetObject("CheckBox13.Appearance"), System.Windows.Forms.Appearance)
        Me.CheckBox13.BackgroundImage = CType(resources.GetObject("CheckBox13.BackgroundImage"), System.Drawing.Image)
        Me.CheckBox13.CheckAlign = CType(resources.GetObject("CheckBox13.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CheckBox13.Dock = CType(resources.GetObject("CheckBox13.Dock"), System.Windows.Forms.DockStyle)
        Me.CheckBox13.Enabled = CType(resources.GetObject("CheckBox13.Enabled"), Boolean)
        Me.CheckBox13.FlatStyle = CType(resources.GetObject("CheckBox13.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CheckBox13.Font = CType(resources.GetObject("CheckBox13.Font"), System.Drawing.Font)
        Me.hpWindow.SetHelpKeyword(Me.CheckBox13, resources.GetString("CheckBox13.HelpKeyword"))
        Me.hpWindow.SetHelpNavigator(Me.CheckBox13, CType(resources.GetObject("CheckBox13.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.hpWindow.SetHelpString(Me.CheckBox13, resources.GetString("CheckBox13.HelpString"))
        Me.CheckBox13.Image = CType(resources.GetObject("CheckBox13.Image"), System.Drawing.Image)
        Me.CheckBox13.ImageAlign = CType(resources.GetObject("CheckBox13.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CheckBox13.ImageIndex = CType(resources.GetObject("CheckBox13.ImageIndex"), Integer)
        Me.CheckBox13.ImeMode = CType(resources.GetObject("CheckBox13.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CheckBox13.Location = CType(resources.GetObject("CheckBox13.Location"), System.Drawing.Point)
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.RightToLeft = CType(resources.GetObject("CheckBox13.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.hpWindow.SetShowHelp(Me.CheckBox13, CType(resources.GetObject("CheckBox13.ShowHelp"), Boolean))
        Me.CheckBox13.Size = CType(resources.GetObject("CheckBox13.Size"), System.Drawing.Size)
        Me.CheckBox13.TabIndex = CType(resources.GetObject("CheckBox13.TabIndex"), Integer)
        Me.CheckBox13.Text = resources.GetString("CheckBox13.Text")
        Me.CheckBox13.TextAlign = CType(resources.GetObject("CheckBox13.TextAlign"), System.Drawing.ContentAlignment)
        Me.CheckBox13.Visible = CType(resources.GetObject("CheckBox13.Visible"), Boolean)
        '
        'CheckBox14
        '
        Me.CheckBox14.AccessibleDescription = resources.GetString("CheckBox14.AccessibleDescription")
        Me.CheckBox14.AccessibleName = resources.GetString("CheckBox14.AccessibleName")
        Me.CheckBox14.Anchor = CType(resources.GetObject("CheckBox14.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CheckBox14.Appearance = CType(resources.GetObject("CheckBox14.Appearance"), System.Windows.Forms.Appearance)
        Me.CheckBox14.BackgroundImage = CType(resources.GetObject("CheckBox14.BackgroundImage"), System.Drawing.Image)
        Me.CheckBox14.CheckAlign = CType(resources.GetObject("CheckBox14.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CheckBox14.Dock = CType(resources.GetObject("CheckBox14.Dock"), System.Windows.Forms.DockStyle)
        Me.CheckBox14.Enabled = CType(resources.GetObject("CheckBox14.Enabled"), Boolean)
        Me.CheckBox14.FlatStyle = CType(resources.GetObject("CheckBox14.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CheckBox14.Font = CType(resources.GetObject("CheckBox14.Font"), System.Drawing.Font)
        Me.hpWindow.SetHelpKeyword(Me.CheckBox14, resources.GetString("CheckBox14.HelpKeyword"))
        Me.hpWindow.SetHelpNavigator(Me.CheckBox14, CType(resources.GetObject("CheckBox14.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.hpWindow.SetHelpString(Me.CheckBox14, resources.GetString("CheckBox14.HelpString"))
        Me.CheckBox14.Image = CType(resources.GetObject("CheckBox14.Image"), System.Drawing.Image)
        Me.CheckBox14.ImageAlign = CType(resources.GetObject("CheckBox14.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CheckBox14.ImageIndex = CType(resources.GetObject("CheckBox14.ImageIndex"), Integer)
        Me.CheckBox14.ImeMode = CType(resources.GetObject("CheckBox14.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CheckBox14.Location = CType(resources.GetObject("CheckBox14.Location"), System.Drawing.Point)
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.RightToLeft = CType(resources.GetObject("CheckBox14.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.hpWindow.SetShowHelp(Me.CheckBox14, CType(resources.GetObject("CheckBox14.ShowHelp"), Boolean))
        Me.CheckBox14.Size = CType(resources.GetObject("CheckBox14.Size"), System.Drawing.Size)
        Me.CheckBox14.TabIndex = CType(resources.GetObject("CheckBox14.TabIndex"), Integer)
        Me.CheckBox14.Text = resources.GetString("CheckBox14.Text")
        Me.CheckBox14.TextAlign = CType(resources.GetObject("CheckBox14.TextAlign"), System.Drawing.ContentAlignment)
        Me.CheckBox14.Visible = CType(resources.GetObject("CheckBox14.Visible"), Boolean)
        '
        'CheckBox15
        '
        Me.CheckBox15.AccessibleDescription = resources.GetString("CheckBox15.AccessibleDescription")
        Me.CheckBox15.AccessibleName = resources.GetString("CheckBox15.AccessibleName")
        Me.CheckBox15.Anchor = CType(resources.GetObject("CheckBox15.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CheckBox15.Appearance = CType(resources.GetObject("CheckBox15.Appearance"), System.Windows.Forms.Appearance)
        Me.CheckBox15.BackgroundImage = CType(resources.GetObject("CheckBox15.BackgroundImage"), System.Drawing.Image)
        Me.CheckBox15.CheckAlign = CType(resources.GetObject("CheckBox15.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CheckBox15.Dock = CType(resources.GetObject("CheckBox15.Dock"), System.Windows.Forms.DockStyle)
        Me.CheckBox15.Enabled = CType(resources.GetObject("CheckBox15.Enabled"), Boolean)
        Me.CheckBox15.FlatStyle = CType(resources.GetObject("CheckBox15.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CheckBox15.Font = CType(resources.GetObject("CheckBox15.Font"), System.Drawing.Font)
        Me.hpWindow.SetHelpKeyword(Me.CheckBox15, resources.GetString("CheckBox15.HelpKeyword"))
        Me.hpWindow.SetHelpNavigator(Me.CheckBox15, CType(resources.GetObject("CheckBox15.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.hpWindow.SetHelpString(Me.CheckBox15, resources.GetString("CheckBox15.HelpString"))
        Me.CheckBox15.Image = CType(resources.GetObject("CheckBox15.Image"), System.Drawing.Image)
        Me.CheckBox15.ImageAlign = CType(resources.GetObject("CheckBox15.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CheckBox15.ImageIndex = CType(resources.GetObject("CheckBox15.ImageIndex"), Integer)
        Me.CheckBox15.ImeMode = CType(resources.GetObject("CheckBox15.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CheckBox15.Location = CType(resources.GetObject("CheckBox15.Location"), System.Drawing.Point)
        Me.CheckBox15.Name = "CheckBox15"
        Me.CheckBox15.RightToLeft = CType(resources.GetObject("CheckBox15.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.hpWindow.SetShowHelp(Me.CheckBox15, CType(resources.GetObject("CheckBox15.ShowHelp"), Boolean))
        Me.CheckBox15.Size = CType(resources.GetObject("CheckBox15.Size"), System.Drawing.Size)
        Me.CheckBox15.TabIndex = CType(resources.GetObject("CheckBox15.TabIndex"), Integer)
        Me.CheckBox15.Text = resources.GetString("CheckBox15.Text")
        Me.CheckBox15.TextAlign = CType(resources.GetObject("CheckBox15.TextAlign"), System.Drawing.ContentAlignment)
        Me.CheckBox15.Visible = CType(resources.GetObject("CheckBox15.Visible"), Boolean)
        '
        'CheckBox16
        '
        Me.CheckBox16.AccessibleDescription = resources.GetString("CheckBox16.AccessibleDescription")
        Me.CheckBox16.AccessibleName = resources.GetString("CheckBox16.AccessibleName")
        Me.CheckBox16.Anchor = CType(resources.GetObject("CheckBox16.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CheckBox16.Appearance = CType(resources.GetObject("CheckBox16.Appearance"), System.Windows.Forms.Appearance)
        Me.CheckBox16.BackgroundImage = CType(resources.GetObject("CheckBox16.BackgroundImage"), System.Drawing.Image)
        Me.CheckBox16.CheckAlign = CType(resources.GetObject("CheckBox16.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CheckBox16.Dock = CType(resources.GetObject("CheckBox16.Dock"), System.Windows.Forms.DockStyle)
        Me.CheckBox16.Enabled = CType(resources.GetObject("CheckBox16.Enabled"), Boolean)
        Me.CheckBox16.FlatStyle = CType(resources.GetObject("CheckBox16.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CheckBox16.Font = CType(resources.GetObject("CheckBox16.Font"), System.Drawing.Font)
        Me.hpWindow.SetHelpKeyword(Me.CheckBox16, resources.GetString("CheckBox16.HelpKeyword"))
        Me.hpWindow.SetHelpNavigator(Me.CheckBox16, CType(resources.GetObject("CheckBox16.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.hpWindow.SetHelpString(Me.CheckBox16, resources.GetString("CheckBox16.HelpString"))
        Me.CheckBox16.Image = CType(resources.GetObject("CheckBox16.Image"), System.Drawing.Image)
        Me.CheckBox16.ImageAlign = CType(resources.GetObject("CheckBox16.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CheckBox16.ImageIndex = CType(resources.GetObject("CheckBox16.ImageIndex"), Integer)
        Me.CheckBox16.ImeMode = CType(resources.GetObject("CheckBox16.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CheckBox16.Location = CType(resources.GetObject("CheckBox16.Location"), System.Drawing.Point)
        Me.CheckBox16.Name = "CheckBox16"
        Me.CheckBox16.RightToLeft = CType(resources.GetObject("CheckBox16.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.hpWindow.SetShowHelp(Me.CheckBox16, CType(resources.GetObject("CheckBox16.ShowHelp"), Boolean))
        Me.CheckBox16.Size = CType(resources.GetObject("CheckBox16.Size"), System.Drawing.Size)
        Me.CheckBox16.TabIndex = CType(resources.GetObject("CheckBox16.TabIndex"), Integer)
        Me.CheckBox16.Text = resources.GetString("CheckBox16.Text")
        Me.CheckBox16.TextAlign = CType(resources.GetObject("CheckBox16.TextAlign"), System.Drawing.ContentAlignment)
        Me.CheckBox16.Visible = CType(resources.GetObject("CheckBox16.Visible"), Boolean)
        '
        'CheckBox17
        '
        Me.CheckBox17.AccessibleDescription = resources.GetString("CheckBox17.AccessibleDescription")
        Me.CheckBox17.AccessibleName = resources.GetString("CheckBox17.AccessibleName")
        Me.CheckBox17.Anchor = CType(resources.GetObject("CheckBox17.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CheckBox17.Appearance = CType(resources.GetObject("CheckBox17.Appearance"), System.Windows.Forms.Appearance)
        Me.CheckBox17.BackgroundImage = CType(resources.GetObject("CheckBox17.BackgroundImage"), System.Drawing.Image)
        Me.CheckBox17.CheckAlign = CType(resources.GetObject("CheckBox17.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CheckBox17.Dock = CType(resources.GetObject("CheckBox17.Dock"), System.Windows.Forms.DockStyle)
        Me.CheckBox17.Enabled = CType(resources.GetObject("CheckBox17.Enabled"), Boolean)
        Me.CheckBox17.FlatStyle = CType(resources.GetObject("CheckBox17.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CheckBox17.Font = CType(resources.GetObject("CheckBox17.Font"), System.Drawing.Font)
        Me.hpWindow.SetHelpKeyword(Me.CheckBox17, resources.GetString("CheckBox17.HelpKeyword"))
        Me.hpWindow.SetHelpNavigator(Me.CheckBox17, CType(resources.GetObject("CheckBox17.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.hpWindow.SetHelpString(Me.CheckBox17, resources.GetString("CheckBox17.HelpString"))
        Me.CheckBox17.Image = CType(resources.GetObject("CheckBox17.Image"), System.Drawing.Image)
        Me.CheckBox17.ImageAlign = CType(resources.GetObject("CheckBox17.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CheckBox17.ImageIndex = CType(resources.GetObject("CheckBox17.ImageIndex"), Integer)
        Me.CheckBox17.ImeMode = CType(resources.GetObject("CheckBox17.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CheckBox17.Location = CType(resources.GetObject("CheckBox17.Location"), System.Drawing.Point)
        Me.CheckBox17.Name = "CheckBox17"
        Me.CheckBox17.RightToLeft = CType(resources.GetObject("CheckBox17.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.hpWindow.SetShowHelp(Me.CheckBox17, CType(resources.GetObject("CheckBox17.ShowHelp"), Boolean))
        Me.CheckBox17.Size = CType(resources.GetObject("CheckBox17.Size"), System.Drawing.Size)
        Me.CheckBox17.TabIndex = CType(resources.GetObject("CheckBox17.TabIndex"), Integer)
        Me.CheckBox17.Text = resources.GetString("CheckBox17.Text")
        Me.CheckBox17.TextAlign = CType(resources.GetObject("CheckBox17.TextAlign"), System.Drawing.ContentAlignment)
        Me.CheckBox17.Visible = CType(resources.GetObject("CheckBox17.Visible"), Boolean)
        '
        'CheckBox18
        '
        Me.CheckBox18.AccessibleDescription = resources.GetString("CheckBox18.AccessibleDescription")
        Me.CheckBox18.AccessibleName = resources.GetString("CheckBox18.AccessibleName")
        Me.CheckBox18.Anchor = CType(resources.GetObject("CheckBox18.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CheckBox18.Appearance = CType(resources.GetObject("CheckBox18.Appearance"), System.Windows.Forms.Appearance)
        Me.CheckBox18.BackgroundImage = CType(resources.GetObject("CheckBox18.BackgroundImage"), System.Drawing.Image)
        Me.CheckBox18.CheckAlign = CType(resources.GetObject("CheckBox18.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CheckBox18.Dock = CType(resources.GetObject("CheckBox18.Dock"), System.Windows.Forms.DockStyle)
        Me.CheckBox18.Enabled = CType(resources.GetObject("CheckBox18.Enabled"), Boolean)
        Me.CheckBox18.FlatStyle = CType(resources.GetObject("CheckBox18.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CheckBox18.Font = CType(resources.GetObject("CheckBox18.Font"), System.Drawing.Font)
        Me.hpWindow.SetHelpKeyword(Me.CheckBox18, resources.GetString("CheckBox18.HelpKeyword"))
        Me.hpWindow.SetHelpNavigator(Me.CheckBox18, CType(resources.GetObject("CheckBox18.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.hpWindow.SetHelpString(Me.CheckBox18, resources.GetString("CheckBox18.HelpString"))
        Me.CheckBox18.Image = CType(resources.GetObject("CheckBox18.Image"), System.Drawing.Image)
        Me.CheckBox18.ImageAlign = CType(resources.GetObject("CheckBox18.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CheckBox18.ImageIndex = CType(resources.GetObject("CheckBox18.ImageIndex"), Integer)
        Me.CheckBox18.ImeMode = CType(resources.GetObject("CheckBox18.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CheckBox18.Location = CType(resources.GetObject("CheckBox18.Location"), System.Drawing.Point)
        Me.CheckBox18.Name = "CheckBox18"
        Me.CheckBox18.RightToLeft = CType(resources.GetObject("CheckBox18.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.hpWindow.SetShowHelp(Me.CheckBox18, CType(resources.GetObject("CheckBox18.ShowHelp"), Boolean))
        Me.CheckBox18.Size = CType(resources.GetObject("CheckBox18.Size"), System.Drawing.Size)
        Me.CheckBox18.TabIndex = CType(resources.GetObject("CheckBox18.TabIndex"), Integer)
        Me.CheckBox18.Text = resources.GetString("CheckBox18.Text")
        Me.CheckBox18.TextAlign = CType(resources.GetObject("CheckBox18.TextAlign"), System.Drawing.ContentAlignment)
        Me.CheckBox18.Visible = CType(resources.GetObject("CheckBox18.Visible"), Boolean)
        '
        'TextBox7
        '
        Me.TextBox7.AccessibleDescription = resources.GetString("TextBox7.AccessibleDescription")
        Me.TextBox7.AccessibleName = resources.GetString("TextBox7.AccessibleName")
        Me.TextBox7.Anchor = CType(resources.GetObject("TextBox7.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TextBox7.AutoSize = CType(resources.GetObject("TextBox7.AutoSize"), Boolean)
        Me.TextBox7.BackgroundImage = CType(resources.GetObject("TextBox7.BackgroundImage"), System.Drawing.Image)
        Me.TextBox7.Dock = CType(resources.GetObject("TextBox7.Dock"), System.Windows.Forms.DockStyle)
        Me.TextBox7.Enabled = CType(resources.GetObject("TextBox7.Enabled"), Boolean)
        Me.TextBox7.Font = CType(resources.GetObject("TextBox7.Font"), System.Drawing.Font)
        Me.hpWindow.SetHelpKeyword(Me.TextBox7, resources.GetString("TextBox7.HelpKeyword"))
        Me.hpWindow.SetHelpNavigator(Me.TextBox7, CType(resources.GetObject("TextBox7.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.hpWindow.SetHelpString(Me.TextBox7, resources.GetString("TextBox7.HelpString"))
        Me.TextBox7.ImeMode = CType(resources.GetObject("TextBox7.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TextBox7.Location = CType(resources.GetObject("TextBox7.Location"), System.Drawing.Point)
        Me.TextBox7.MaxLength = CType(resources.GetObject("TextBox7.MaxLength"), Integer)
        Me.TextBox7.Multiline = CType(resources.GetObject("TextBox7.Multiline"), Boolean)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.PasswordChar = CType(resources.GetObject("TextBox7.PasswordChar"), Char)
        Me.TextBox7.RightToLeft = CType(resources.GetObject("TextBox7.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TextBox7.ScrollBars = CType(resources.GetObject("TextBox7.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.hpWindow.SetShowHelp(Me.TextBox7, CType(resources.GetObject("TextBox7.ShowHelp"), Boolean))
        Me.TextBox7.Size = CType(resources.GetObject("TextBox7.Size"), System.Drawing.Size)
        Me.TextBox7.TabIndex = CType(resources.GetObject("TextBox7.TabIndex"), Integer)
        Me.TextBox7.Text = resources.GetString("TextBox7.Text")
        Me.TextBox7.TextAlign = CType(resources.GetObject("TextBox7.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.TextBox7.Visible = CType(resources.GetObject("TextBox7.Visible"), Boolean)
        Me.TextBox7.WordWrap = CType(resources.GetObject("TextBox7.WordWrap"), Boolean)
        '
        'CheckBox19
        '
        Me.CheckBox19.AccessibleDescription = resources.GetString("CheckBox19.AccessibleDescription")
        Me.CheckBox19.AccessibleName = resources.GetString("CheckBox19.AccessibleName")
        Me.CheckBox19.Anchor = CType(resources.GetObject("CheckBox19.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CheckBox19.Appearance = CType(resources.GetObject("CheckBox19.Appearance"), System.Windows.Forms.Appearance)
        Me.CheckBox19.BackgroundImage = CType(resources.GetObject("CheckBox19.BackgroundImage"), System.Drawing.Image)
        Me.CheckBox19.CheckAlign = CType(resources.GetObject("CheckBox19.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CheckBox19.Dock = CType(resources.GetObject("CheckBox19.Dock"), System.Windows.Forms.DockStyle)
        Me.CheckBox19.Enabled = CType(resources.GetObject("CheckBox19.Enabled"), Boolean)
        Me.CheckBox19.FlatStyle = CType(resources.GetObject("CheckBox19.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CheckBox19.Font = CType(resources.GetObject("CheckBox19.Font"), System.Drawing.Font)
        Me.hpWindow.SetHelpKeyword(Me.CheckBox19, resources.GetString("CheckBox19.HelpKeyword"))
        Me.hpWindow.SetHelpNavigator(Me.CheckBox19, CType(resources.GetObject("CheckBox19.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.hpWindow.SetHelpString(Me.CheckBox19, resources.GetString("CheckBox19.HelpString"))
        Me.CheckBox19.Image = CType(resources.GetObject("CheckBox19.Image"), System.Drawing.Image)
        Me.CheckBox19.ImageAlign = CType(resources.GetObject("CheckBox19.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CheckBox19.ImageIndex = CType(resources.GetObject("CheckBox19.ImageIndex"), Integer)
        Me.CheckBox19.ImeMode = CType(resources.GetObject("CheckBox19.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CheckBox19.Location = CType(resources.GetObject("CheckBox19.Location"), System.Drawing.Point)
        Me.CheckBox19.Name = "CheckBox19"
        Me.CheckBox19.RightToLeft = CType(resources.GetObject("CheckBox19.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.hpWindow.SetShowHelp(Me.CheckBox19, CType(resources.GetObject("CheckBox19.ShowHelp"), Boolean))

    End Sub

#End Region

#End Region

End Class

#End Region
