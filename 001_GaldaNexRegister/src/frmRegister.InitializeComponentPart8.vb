#Region "Imports"

Imports System
Imports System.Drawing
Imports System.Data
Imports System.Windows.Forms
Imports system.Collections.Specialized
Imports GaldaNex.Registration
Imports GaldaNex.Email
Imports GaldaNex
Imports Infragistics.Win.UltraWinTabControl
Imports Microsoft.Win32
Imports Infragistics.Win
Imports System.ComponentModel

#End Region
#Region "frmRegister"
''' <summary>
'''    Summary description for Register.
''' </summary>

Partial Public Class frmRegister
    Inherits System.Windows.Forms.Form


#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart8()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmRegister))
        Dim Tab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim Tab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim Tab3 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim Tab4 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim Tab5 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim Tab6 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim Tab7 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim Tab8 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        '
        'CheckBox19
        '
        Me.CheckBox19.Size = CType(resources.GetObject("CheckBox19.Size"), System.Drawing.Size)
        Me.CheckBox19.TabIndex = CType(resources.GetObject("CheckBox19.TabIndex"), Integer)
        Me.CheckBox19.Text = resources.GetString("CheckBox19.Text")
        Me.CheckBox19.TextAlign = CType(resources.GetObject("CheckBox19.TextAlign"), System.Drawing.ContentAlignment)
        Me.CheckBox19.Visible = CType(resources.GetObject("CheckBox19.Visible"), Boolean)
        '
        'CheckBox20
        '
        Me.CheckBox20.AccessibleDescription = resources.GetString("CheckBox20.AccessibleDescription")
        Me.CheckBox20.AccessibleName = resources.GetString("CheckBox20.AccessibleName")
        Me.CheckBox20.Anchor = CType(resources.GetObject("CheckBox20.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CheckBox20.Appearance = CType(resources.GetObject("CheckBox20.Appearance"), System.Windows.Forms.Appearance)
        Me.CheckBox20.BackgroundImage = CType(resources.GetObject("CheckBox20.BackgroundImage"), System.Drawing.Image)
        Me.CheckBox20.CheckAlign = CType(resources.GetObject("CheckBox20.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CheckBox20.Dock = CType(resources.GetObject("CheckBox20.Dock"), System.Windows.Forms.DockStyle)
        Me.CheckBox20.Enabled = CType(resources.GetObject("CheckBox20.Enabled"), Boolean)
        Me.CheckBox20.FlatStyle = CType(resources.GetObject("CheckBox20.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CheckBox20.Font = CType(resources.GetObject("CheckBox20.Font"), System.Drawing.Font)
        Me.hpWindow.SetHelpKeyword(Me.CheckBox20, resources.GetString("CheckBox20.HelpKeyword"))
        Me.hpWindow.SetHelpNavigator(Me.CheckBox20, CType(resources.GetObject("CheckBox20.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.hpWindow.SetHelpString(Me.CheckBox20, resources.GetString("CheckBox20.HelpString"))
        Me.CheckBox20.Image = CType(resources.GetObject("CheckBox20.Image"), System.Drawing.Image)
        Me.CheckBox20.ImageAlign = CType(resources.GetObject("CheckBox20.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CheckBox20.ImageIndex = CType(resources.GetObject("CheckBox20.ImageIndex"), Integer)
        Me.CheckBox20.ImeMode = CType(resources.GetObject("CheckBox20.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CheckBox20.Location = CType(resources.GetObject("CheckBox20.Location"), System.Drawing.Point)
        Me.CheckBox20.Name = "CheckBox20"
        Me.CheckBox20.RightToLeft = CType(resources.GetObject("CheckBox20.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.hpWindow.SetShowHelp(Me.CheckBox20, CType(resources.GetObject("CheckBox20.ShowHelp"), Boolean))
        Me.CheckBox20.Size = CType(resources.GetObject("CheckBox20.Size"), System.Drawing.Size)
        Me.CheckBox20.TabIndex = CType(resources.GetObject("CheckBox20.TabIndex"), Integer)
        Me.CheckBox20.Text = resources.GetString("CheckBox20.Text")
        Me.CheckBox20.TextAlign = CType(resources.GetObject("CheckBox20.TextAlign"), System.Drawing.ContentAlignment)
        Me.CheckBox20.Visible = CType(resources.GetObject("CheckBox20.Visible"), Boolean)
        '
        'tbpFinish
        '
        Me.tbpFinish.AccessibleDescription = resources.GetString("tbpFinish.AccessibleDescription")
        Me.tbpFinish.AccessibleName = resources.GetString("tbpFinish.AccessibleName")
        Me.tbpFinish.AutoScroll = CType(resources.GetObject("tbpFinish.AutoScroll"), Boolean)
        Me.tbpFinish.AutoScrollMargin = CType(resources.GetObject("tbpFinish.AutoScrollMargin"), System.Drawing.Size)
        Me.tbpFinish.AutoScrollMinSize = CType(resources.GetObject("tbpFinish.AutoScrollMinSize"), System.Drawing.Size)
        Me.tbpFinish.Controls.Add(Me.Label20)
        Me.tbpFinish.Enabled = CType(resources.GetObject("tbpFinish.Enabled"), Boolean)
        Me.tbpFinish.Font = CType(resources.GetObject("tbpFinish.Font"), System.Drawing.Font)
        Me.hpWindow.SetHelpKeyword(Me.tbpFinish, resources.GetString("tbpFinish.HelpKeyword"))
        Me.hpWindow.SetHelpNavigator(Me.tbpFinish, CType(resources.GetObject("tbpFinish.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.hpWindow.SetHelpString(Me.tbpFinish, resources.GetString("tbpFinish.HelpString"))
        Me.tbpFinish.ImeMode = CType(resources.GetObject("tbpFinish.ImeMode"), System.Windows.Forms.ImeMode)
        Me.tbpFinish.Location = CType(resources.GetObject("tbpFinish.Location"), System.Drawing.Point)
        Me.tbpFinish.Name = "tbpFinish"
        Me.tbpFinish.RightToLeft = CType(resources.GetObject("tbpFinish.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.hpWindow.SetShowHelp(Me.tbpFinish, CType(resources.GetObject("tbpFinish.ShowHelp"), Boolean))
        Me.tbpFinish.Size = CType(resources.GetObject("tbpFinish.Size"), System.Drawing.Size)
        '
        'Label20
        '
        Me.Label20.AccessibleDescription = resources.GetString("Label20.AccessibleDescription")
        Me.Label20.AccessibleName = resources.GetString("Label20.AccessibleName")
        Me.Label20.Anchor = CType(resources.GetObject("Label20.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label20.AutoSize = CType(resources.GetObject("Label20.AutoSize"), Boolean)
        Me.Label20.Dock = CType(resources.GetObject("Label20.Dock"), System.Windows.Forms.DockStyle)
        Me.Label20.Enabled = CType(resources.GetObject("Label20.Enabled"), Boolean)
        Me.Label20.Font = CType(resources.GetObject("Label20.Font"), System.Drawing.Font)
        Me.hpWindow.SetHelpKeyword(Me.Label20, resources.GetString("Label20.HelpKeyword"))
        Me.hpWindow.SetHelpNavigator(Me.Label20, CType(resources.GetObject("Label20.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.hpWindow.SetHelpString(Me.Label20, resources.GetString("Label20.HelpString"))
        Me.Label20.Image = CType(resources.GetObject("Label20.Image"), System.Drawing.Image)
        Me.Label20.ImageAlign = CType(resources.GetObject("Label20.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label20.ImageIndex = CType(resources.GetObject("Label20.ImageIndex"), Integer)
        Me.Label20.ImeMode = CType(resources.GetObject("Label20.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label20.Location = CType(resources.GetObject("Label20.Location"), System.Drawing.Point)
        Me.Label20.Name = "Label20"
        Me.Label20.RightToLeft = CType(resources.GetObject("Label20.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.hpWindow.SetShowHelp(Me.Label20, CType(resources.GetObject("Label20.ShowHelp"), Boolean))
        Me.Label20.Size = CType(resources.GetObject("Label20.Size"), System.Drawing.Size)
        Me.Label20.TabIndex = CType(resources.GetObject("Label20.TabIndex"), Integer)
        Me.Label20.Text = resources.GetString("Label20.Text")
        Me.Label20.TextAlign = CType(resources.GetObject("Label20.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label20.Visible = CType(resources.GetObject("Label20.Visible"), Boolean)
        '
        'cmdNext
        '
        Me.cmdNext.AccessibleDescription = resources.GetString("cmdNext.AccessibleDescription")
        Me.cmdNext.AccessibleName = resources.GetString("cmdNext.AccessibleName")
        Me.cmdNext.Anchor = CType(resources.GetObject("cmdNext.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.cmdNext.BackgroundImage = CType(resources.GetObject("cmdNext.BackgroundImage"), System.Drawing.Image)
        Me.cmdNext.Dock = CType(resources.GetObject("cmdNext.Dock"), System.Windows.Forms.DockStyle)
        Me.cmdNext.Enabled = CType(resources.GetObject("cmdNext.Enabled"), Boolean)
        Me.cmdNext.FlatStyle = CType(resources.GetObject("cmdNext.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.cmdNext.Font = CType(resources.GetObject("cmdNext.Font"), System.Drawing.Font)
        Me.hpWindow.SetHelpKeyword(Me.cmdNext, resources.GetString("cmdNext.HelpKeyword"))
        Me.hpWindow.SetHelpNavigator(Me.cmdNext, CType(resources.GetObject("cmdNext.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.hpWindow.SetHelpString(Me.cmdNext, resources.GetString("cmdNext.HelpString"))
        Me.cmdNext.Image = CType(resources.GetObject("cmdNext.Image"), System.Drawing.Image)
        Me.cmdNext.ImageAlign = CType(resources.GetObject("cmdNext.ImageAlign"), System.Drawing.ContentAlignment)
        Me.cmdNext.ImageIndex = CType(resources.GetObject("cmdNext.ImageIndex"), Integer)
        Me.cmdNext.ImeMode = CType(resources.GetObject("cmdNext.ImeMode"), System.Windows.Forms.ImeMode)
        Me.cmdNext.Location = CType(resources.GetObject("cmdNext.Location"), System.Drawing.Point)
        Me.cmdNext.Name = "cmdNext"
        Me.cmdNext.RightToLeft = CType(resources.GetObject("cmdNext.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.hpWindow.SetShowHelp(Me.cmdNext, CType(resources.GetObject("cmdNext.ShowHelp"), Boolean))
        Me.cmdNext.Size = CType(resources.GetObject("cmdNext.Size"), System.Drawing.Size)
        Me.cmdNext.TabIndex = CType(resources.GetObject("cmdNext.TabIndex"), Integer)
        Me.cmdNext.Text = resources.GetString("cmdNext.Text")
        Me.cmdNext.TextAlign = CType(resources.GetObject("cmdNext.TextAlign"), System.Drawing.ContentAlignment)
        Me.cmdNext.Visible = CType(resources.GetObject("cmdNext.Visible"), Boolean)
        '
        'cmdBack
        '
        Me.cmdBack.AccessibleDescription = resources.GetString("cmdBack.AccessibleDescription")
        Me.cmdBack.AccessibleName = resources.GetString("cmdBack.AccessibleName")
        Me.cmdBack.Anchor = CType(resources.GetObject("cmdBack.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.cmdBack.BackgroundImage = CType(resources.GetObject("cmdBack.BackgroundImage"), System.Drawing.Image)
        Me.cmdBack.Dock = CType(resources.GetObject("cmdBack.Dock"), System.Windows.Forms.DockStyle)
        Me.cmdBack.Enabled = CType(resources.GetObject("cmdBack.Enabled"), Boolean)
        Me.cmdBack.FlatStyle = CType(resources.GetObject("cmdBack.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.cmdBack.Font = CType(resources.GetObject("cmdBack.Font"), System.Drawing.Font)
        Me.hpWindow.SetHelpKeyword(Me.cmdBack, resources.GetString("cmdBack.HelpKeyword"))
        Me.hpWindow.SetHelpNavigator(Me.cmdBack, CType(resources.GetObject("cmdBack.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.hpWindow.SetHelpString(Me.cmdBack, resources.GetString("cmdBack.HelpString"))
        Me.cmdBack.Image = CType(resources.GetObject("cmdBack.Image"), System.Drawing.Image)
        Me.cmdBack.ImageAlign = CType(resources.GetObject("cmdBack.ImageAlign"), System.Drawing.ContentAlignment)
        Me.cmdBack.ImageIndex = CType(resources.GetObject("cmdBack.ImageIndex"), Integer)
        Me.cmdBack.ImeMode = CType(resources.GetObject("cmdBack.ImeMode"), System.Windows.Forms.ImeMode)
        Me.cmdBack.Location = CType(resources.GetObject("cmdBack.Location"), System.Drawing.Point)
        Me.cmdBack.Name = "cmdBack"
        Me.cmdBack.RightToLeft = CType(resources.GetObject("cmdBack.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.hpWindow.SetShowHelp(Me.cmdBack, CType(resources.GetObject("cmdBack.ShowHelp"), Boolean))
        Me.cmdBack.Size = CType(resources.GetObject("cmdBack.Size"), System.Drawing.Size)
        Me.cmdBack.TabIndex = CType(resources.GetObject("cmdBack.TabIndex"), Integer)
        Me.cmdBack.Text = resources.GetString("cmdBack.Text")
        Me.cmdBack.TextAlign = CType(resources.GetObject("cmdBack.TextAlign"), System.Drawing.ContentAlignment)
        Me.cmdBack.Visible = CType(resources.GetObject("cmdBack.Visible"), Boolean)
        '
        'cmdCancel
        '
        Me.cmdCancel.AccessibleDescription = resources.GetString("cmdCancel.AccessibleDescription")
        Me.cmdCancel.AccessibleName = resources.GetString("cmdCancel.AccessibleName")
        Me.cmdCancel.Anchor = CType(resources.GetObject("cmdCancel.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.cmdCancel.BackgroundImage = CType(resources.GetObject("cmdCancel.BackgroundImage"), System.Drawing.Image)
        Me.cmdCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdCancel.Dock = CType(resources.GetObject("cmdCancel.Dock"), System.Windows.Forms.DockStyle)
        Me.cmdCancel.Enabled = CType(resources.GetObject("cmdCancel.Enabled"), Boolean)
        Me.cmdCancel.FlatStyle = CType(resources.GetObject("cmdCancel.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.cmdCancel.Font = CType(resources.GetObject("cmdCancel.Font"), System.Drawing.Font)
        Me.hpWindow.SetHelpKeyword(Me.cmdCancel, resources.GetString("cmdCancel.HelpKeyword"))
        Me.hpWindow.SetHelpNavigator(Me.cmdCancel, CType(resources.GetObject("cmdCancel.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.hpWindow.SetHelpString(Me.cmdCancel, resources.GetString("cmdCancel.HelpString"))
        Me.cmdCancel.Image = CType(resources.GetObject("cmdCancel.Image"), System.Drawing.Image)
        Me.cmdCancel.ImageAlign = CType(resources.GetObject("cmdCancel.ImageAlign"), System.Drawing.ContentAlignment)
        Me.cmdCancel.ImageIndex = CType(resources.GetObject("cmdCancel.ImageIndex"), Integer)
        Me.cmdCancel.ImeMode = CType(resources.GetObject("cmdCancel.ImeMode"), System.Windows.Forms.ImeMode)
        Me.cmdCancel.Location = CType(resources.GetObject("cmdCancel.Location"), System.Drawing.Point)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.RightToLeft = CType(resources.GetObject("cmdCancel.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.hpWindow.SetShowHelp(Me.cmdCancel, CType(resources.GetObject("cmdCancel.ShowHelp"), Boolean))
        Me.cmdCancel.Size = CType(resources.GetObject("cmdCancel.Size"), System.Drawing.Size)
        Me.cmdCancel.TabIndex = CType(resources.GetObject("cmdCancel.TabIndex"), Integer)
        Me.cmdCancel.Text = resources.GetString("cmdCancel.Text")
        Me.cmdCancel.TextAlign = CType(resources.GetObject("cmdCancel.TextAlign"), System.Drawing.ContentAlignment)
        Me.cmdCancel.Visible = CType(resources.GetObject("cmdCancel.Visible"), Boolean)
        '
        'tabWizard
        '
        Me.tabWizard.AccessibleDescription = resources.GetString("tabWizard.AccessibleDescription")
        Me.tabWizard.AccessibleName = resources.GetString("tabWizard.AccessibleName")
        Me.tabWizard.Anchor = CType(resources.GetObject("tabWizard.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.tabWizard.BackgroundImage = CType(resources.GetObject("tabWizard.BackgroundImage"), System.Drawing.Image)
        Me.tabWizard.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.tabWizard.Controls.Add(Me.tbpRegister)
        Me.tabWizard.Controls.Add(Me.tbpIdentity)
        Me.tabWizard.Controls.Add(Me.tbpHear)
        Me.tabWizard.Controls.Add(Me.tbpActivity)
        Me.tabWizard.Controls.Add(Me.tbpJobFunction)
        Me.tabWizard.Controls.Add(Me.tbpUsing)
        Me.tabWizard.Controls.Add(Me.tbpFinish)
        Me.tabWizard.Controls.Add(Me.tbpActivate)
        Me.tabWizard.Dock = CType(resources.GetObject("tabWizard.Dock"), System.Windows.Forms.DockStyle)
        Me.tabWizard.Enabled = CType(resources.GetObject("tabWizard.Enabled"), Boolean)
        Me.tabWizard.Font = CType(resources.GetObject("tabWizard.Font"), System.Drawing.Font)
        Me.hpWindow.SetHelpKeyword(Me.tabWizard, resources.GetString("tabWizard.HelpKeyword"))
        Me.hpWindow.SetHelpNavigator(Me.tabWizard, CType(resources.GetObject("tabWizard.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.hpWindow.SetHelpString(Me.tabWizard, resources.GetString("tabWizard.HelpString"))
        Me.tabWizard.ImeMode = CType(resources.GetObject("tabWizard.ImeMode"), System.Windows.Forms.ImeMode)
        Me.tabWizard.Location = CType(resources.GetObject("tabWizard.Location"), System.Drawing.Point)
        Me.tabWizard.Name = "tabWizard"
        Me.tabWizard.RightToLeft = CType(resources.GetObject("tabWizard.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.tabWizard.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.hpWindow.SetShowHelp(Me.tabWizard, CType(resources.GetObject("tabWizard.ShowHelp"), Boolean))
        Me.tabWizard.Size = CType(resources.GetObject("tabWizard.Size"), System.Drawing.Size)
        Me.tabWizard.Style = Infragistics.Win.UltraWinTabControl.UltraTabControlStyle.Wizard
        Me.tabWizard.TabIndex = CType(resources.GetObject("tabWizard.TabIndex"), Integer)
        Tab1.TabPage = Me.tbpActivate
        Tab1.Text = resources.GetString("UltraTab1.Text")
        Tab1.ToolTipText = resources.GetString("UltraTab1.ToolTipText")
        Tab2.TabPage = Me.tbpRegister
        Tab2.Text = resources.GetString("UltraTab2.Text")
        Tab2.ToolTipText = resources.GetString("UltraTab2.ToolTipText")
        Tab3.TabPage = Me.tbpIdentity
        Tab3.Text = resources.GetString("UltraTab3.Text")
        Tab3.ToolTipText = resources.GetString("UltraTab3.ToolTipText")
        Tab4.TabPage = Me.tbpHear
        Tab4.Tag = "x"
        Tab4.Text = resources.GetString("UltraTab4.Text")
        Tab4.ToolTipText = resources.GetString("UltraTab4.ToolTipText")
        Tab5.TabPage = Me.tbpActivity
        Tab5.Tag = "x"
        Tab5.Text = resources.GetString("UltraTab5.Text")
        Tab5.ToolTipText = resources.GetString("UltraTab5.ToolTipText")
        Tab6.TabPage = Me.tbpJobFunction
        Tab6.Tag = "x"
        Tab6.Text = resources.GetString("UltraTab6.Text")
        Tab6.ToolTipText = resources.GetString("UltraTab6.ToolTipText")
        Tab7.TabPage = Me.tbpUsing
        Tab7.Tag = "x"
        Tab7.Text = resources.GetString("UltraTab7.Text")
        Tab7.ToolTipText = resources.GetString("UltraTab7.ToolTipText")
        Tab8.TabPage = Me.tbpFinish
        Tab8.Text = resources.GetString("UltraTab8.Text")
        Tab8.ToolTipText = resources.GetString("UltraTab8.ToolTipText")
        Me.tabWizard.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {Tab1, Tab2, Tab3, Tab4, Tab5, Tab6, Tab7, Tab8})
        Me.tabWizard.Visible = CType(resources.GetObject("tabWizard.Visible"), Boolean)
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.AccessibleDescription = resources.GetString("UltraTabSharedControlsPage1.AccessibleDescription")
        Me.UltraTabSharedControlsPage1.AccessibleName = resources.GetString("UltraTabSharedControlsPage1.AccessibleName")
        Me.UltraTabSharedControlsPage1.AutoScroll = CType(resources.GetObject("UltraTabSharedControlsPage1.AutoScroll"), Boolean)
        Me.UltraTabSharedControlsPage1.AutoScrollMargin = CType(resources.GetObject("UltraTabSharedControlsPage1.AutoScrollMargin"), System.Drawing.Size)
        Me.UltraTabSharedControlsPage1.AutoScrollMinSize = CType(resources.GetObject("UltraTabSharedControlsPage1.AutoScrollMinSize"), System.Drawing.Size)
        Me.UltraTabSharedControlsPage1.Font = CType(resources.GetObject("UltraTabSharedControlsPage1.Font"), System.Drawing.Font)
        Me.hpWindow.SetHelpKeyword(Me.UltraTabSharedControlsPage1, resources.GetString("UltraTabSharedControlsPage1.HelpKeyword"))
        Me.hpWindow.SetHelpNavigator(Me.UltraTabSharedControlsPage1, CType(resources.GetObject("UltraTabSharedControlsPage1.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.hpWindow.SetHelpString(Me.UltraTabSharedControlsPage1, resources.GetString("UltraTabSharedControlsPage1.HelpString"))
        Me.UltraTabSharedControlsPage1.ImeMode = CType(resources.GetObject("UltraTabSharedControlsPage1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.UltraTabSharedControlsPage1.Location = CType(resources.GetObject("UltraTabSharedControlsPage1.Location"), System.Drawing.Point)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.RightToLeft = CType(resources.GetObject("UltraTabSharedControlsPage1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.hpWindow.SetShowHelp(Me.UltraTabSharedControlsPage1, CType(resources.GetObject("UltraTabSharedControlsPage1.ShowHelp"), Boolean))
        Me.UltraTabSharedControlsPage1.Size = CType(resources.GetObject("UltraTabSharedControlsPage1.Size"), System.Drawing.Size)
        '
        'Panel1
        '
        Me.Panel1.AccessibleDescription = resources.GetString("Panel1.AccessibleDescription")
        Me.Panel1.AccessibleName = resources.GetString("Panel1.AccessibleName")
        Me.Panel1.Anchor = CType(resources.GetObject("Panel1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Panel1.AutoScroll = CType(resources.GetObject("Panel1.AutoScroll"), Boolean)
        Me.Panel1.AutoScrollMargin = CType(resources.GetObject("Panel1.AutoScrollMargin"), System.Drawing.Size)
        Me.Panel1.AutoScrollMinSize = CType(resources.GetObject("Panel1.AutoScrollMinSize"), System.Drawing.Size)
        Me.Panel1.BackgroundImage = CType(resources.GetObject("Panel1.BackgroundImage"), System.Drawing.Image)
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Dock = CType(resources.GetObject("Panel1.Dock"), System.Windows.Forms.DockStyle)
        Me.Panel1.Enabled = CType(resources.GetObject("Panel1.Enabled"), Boolean)
        Me.Panel1.Font = CType(resources.GetObject("Panel1.Font"), System.Drawing.Font)
        Me.hpWindow.SetHelpKeyword(Me.Panel1, resources.GetString("Panel1.HelpKeyword"))
        Me.hpWindow.SetHelpNavigator(Me.Panel1, CType(resources.GetObject("Panel1.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.hpWindow.SetHelpString(Me.Panel1, resources.GetString("Panel1.HelpString"))
        Me.Panel1.ImeMode = CType(resources.GetObject("Panel1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Panel1.Location = CType(resources.GetObject("Panel1.Location"), System.Drawing.Point)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.RightToLeft = CType(resources.GetObject("Panel1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.hpWindow.SetShowHelp(Me.Panel1, CType(resources.GetObject("Panel1.ShowHelp"), Boolean))
        Me.Panel1.Size = CType(resources.GetObject("Panel1.Size"), System.Drawing.Size)
        Me.Panel1.TabIndex = CType(resources.GetObject("Panel1.TabIndex"), Integer)
        Me.Panel1.Text = resources.GetString("Panel1.Text")
        Me.Panel1.Visible = CType(resources.GetObject("Panel1.Visible"), Boolean)
        '
        'hpWindow
        '
        Me.hpWindow.HelpNamespace = resources.GetString("hpWindow.HelpNamespace")
        '
        'cmdFinish
        '
        Me.cmdFinish.AccessibleDescription = resources.GetString("cmdFinish.AccessibleDescription")
        Me.cmdFinish.AccessibleName = resources.GetString("cmdFinish.AccessibleName")
        Me.cmdFinish.Anchor = CType(resources.GetObject("cmdFinish.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.cmdFinish.BackgroundImage = CType(resources.GetObject("cmdFinish.BackgroundImage"), System.Drawing.Image)
        Me.cmdFinish.Dock = CType(resources.GetObject("cmdFinish.Dock"), System.Windows.Forms.DockStyle)
        Me.cmdFinish.Enabled = CType(resources.GetObject("cmdFinish.Enabled"), Boolean)
        Me.cmdFinish.FlatStyle = CType(resources.GetObject("cmdFinish.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.cmdFinish.Font = CType(resources.GetObject("cmdFinish.Font"), System.Drawing.Font)
        Me.hpWindow.SetHelpKeyword(Me.cmdFinish, resources.GetString("cmdFinish.HelpKeyword"))
        Me.hpWindow.SetHelpNavigator(Me.cmdFinish, CType(resources.GetObject("cmdFinish.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.hpWindow.SetHelpString(Me.cmdFinish, resources.GetString("cmdFinish.HelpString"))
        Me.cmdFinish.Image = CType(resources.GetObject("cmdFinish.Image"), System.Drawing.Image)
        Me.cmdFinish.ImageAlign = CType(resources.GetObject("cmdFinish.ImageAlign"), System.Drawing.ContentAlignment)
        Me.cmdFinish.ImageIndex = CType(resources.GetObject("cmdFinish.ImageIndex"), Integer)
        Me.cmdFinish.ImeMode = CType(resources.GetObject("cmdFinish.ImeMode"), System.Windows.Forms.ImeMode)
        Me.cmdFinish.Location = CType(resources.GetObject("cmdFinish.Location"), System.Drawing.Point)
        Me.cmdFinish.Name = "cmdFinish"
        Me.cmdFinish.RightToLeft = CType(resources.GetObject("cmdFinish.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.hpWindow.SetShowHelp(Me.cmdFinish, CType(resources.GetObject("cmdFinish.ShowHelp"), Boolean))
        Me.cmdFinish.Size = CType(resources.GetObject("cmdFinish.Size"), System.Drawing.Size)
        Me.cmdFinish.TabIndex = CType(resources.GetObject("cmdFinish.TabIndex"), Integer)
        Me.cmdFinish.Text = resources.GetString("cmdFinish.Text")
        Me.cmdFinish.TextAlign = CType(resources.GetObject("cmdFinish.TextAlign"), System.Drawing.ContentAlignment)
        Me.cmdFinish.Visible = CType(resources.GetObject("cmdFinish.Visible"), Boolean)
        '
        'cmdPurchasing
        '
        Me.cmdPurchasing.AccessibleDescription = resources.GetString("cmdPurchasing.AccessibleDescription")
        Me.cmdPurchasing.AccessibleName = resources.GetString("cmdPurchasing.AccessibleName")
        Me.cmdPurchasing.Anchor = CType(resources.GetObject("cmdPurchasing.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.cmdPurchasing.BackColor = System.Drawing.SystemColors.Control
        Me.cmdPurchasing.BackgroundImage = CType(resources.GetObject("cmdPurchasing.BackgroundImage"), System.Drawing.Image)
        Me.cmdPurchasing.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdPurchasing.Dock = CType(resources.GetObject("cmdPurchasing.Dock"), System.Windows.Forms.DockStyle)
        Me.cmdPurchasing.Enabled = CType(resources.GetObject("cmdPurchasing.Enabled"), Boolean)
        Me.cmdPurchasing.FlatStyle = CType(resources.GetObject("cmdPurchasing.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.cmdPurchasing.Font = CType(resources.GetObject("cmdPurchasing.Font"), System.Drawing.Font)
        Me.cmdPurchasing.ForeColor = System.Drawing.SystemColors.ControlText
        Me.hpWindow.SetHelpKeyword(Me.cmdPurchasing, resources.GetString("cmdPurchasing.HelpKeyword"))
        Me.hpWindow.SetHelpNavigator(Me.cmdPurchasing, CType(resources.GetObject("cmdPurchasing.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.hpWindow.SetHelpString(Me.cmdPurchasing, resources.GetString("cmdPurchasing.HelpString"))
        Me.cmdPurchasing.Image = CType(resources.GetObject("cmdPurchasing.Image"), System.Drawing.Image)
        Me.cmdPurchasing.ImageAlign = CType(resources.GetObject("cmdPurchasing.ImageAlign"), System.Drawing.ContentAlignment)
        Me.cmdPurchasing.ImageIndex = CType(resources.GetObject("cmdPurchasing.ImageIndex"), Integer)
        Me.cmdPurchasing.ImeMode = CType(resources.GetObject("cmdPurchasing.ImeMode"), System.Windows.Forms.ImeMode)
        Me.cmdPurchasing.Location = CType(resources.GetObject("cmdPurchasing.Location"), System.Drawing.Point)
        Me.cmdPurchasing.Name = "cmdPurchasing"
        Me.cmdPurchasing.RightToLeft = CType(resources.GetObject("cmdPurchasing.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.hpWindow.SetShowHelp(Me.cmdPurchasing, CType(resources.GetObject("cmdPurchasing.ShowHelp"), Boolean))
        Me.cmdPurchasing.Size = CType(resources.GetObject("cmdPurchasing.Size"), System.Drawing.Size)
        Me.cmdPurchasing.TabIndex = CType(resources.GetObject("cmdPurchasing.TabIndex"), Integer)
        Me.cmdPurchasing.Tag = "6605"
        Me.cmdPurchasing.Text = resources.GetString("cmdPurchasing.Text")
        Me.cmdPurchasing.TextAlign = CType(resources.GetObject("cmdPurchasing.TextAlign"), System.Drawing.ContentAlignment)
        Me.cmdPurchasing.Visible = CType(resources.GetObject("cmdPurchasing.Visible"), Boolean)
        '
        'frmRegister
        '
        Me.AcceptButton = Me.cmdNext
        Me.AccessibleDescription = resources.GetString("$this.AccessibleDescription")
        Me.AccessibleName = resources.GetString("$this.AccessibleName")
        Me.AutoScaleBaseSize = CType(resources.GetObject("$this.AutoScaleBaseSize"), System.Drawing.Size)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.CancelButton = Me.cmdCancel
        Me.ClientSize = CType(resources.GetObject("$this.ClientSize"), System.Drawing.Size)
        Me.Controls.Add(Me.cmdPurchasing)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.tabWizard)
        Me.Controls.Add(Me.cmdNext)
        Me.Controls.Add(Me.cmdBack)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdFinish)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.HelpButton = True
        Me.hpWindow.SetHelpKeyword(Me, resources.GetString("$this.HelpKeyword"))
        Me.hpWindow.SetHelpNavigator(Me, CType(resources.GetObject("$this.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.hpWindow.SetHelpString(Me, resources.GetString("$this.HelpString"))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.MaximizeBox = False
        Me.MaximumSize = CType(resources.GetObject("$this.MaximumSize"), System.Drawing.Size)
        Me.MinimizeBox = False
        Me.MinimumSize = CType(resources.GetObject("$this.MinimumSize"), System.Drawing.Size)
        Me.Name = "frmRegister"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.hpWindow.SetShowHelp(Me, CType(resources.GetObject("$this.ShowHelp"), Boolean))
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        Me.tbpActivate.ResumeLayout(False)
        Me.tbpRegister.ResumeLayout(False)
        Me.tbpIdentity.ResumeLayout(False)
        Me.tbpHear.ResumeLayout(False)
        Me.tbpActivity.ResumeLayout(False)
        Me.tbpJobFunction.ResumeLayout(False)
        Me.tbpUsing.ResumeLayout(False)
        Me.tbpFinish.ResumeLayout(False)
        CType(Me.tabWizard, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabWizard.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
#End Region
