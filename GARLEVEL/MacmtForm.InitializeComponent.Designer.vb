Partial Friend Class MacmtForm
    Inherits System.Windows.Forms.Form
#Region "Windows 窗体设计器生成的代码"
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MacmtForm))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.BasePicInf = New System.Windows.Forms.Panel
        Me.Table_MPT_TAP = New System.Windows.Forms.GroupBox
        Me.TMPTeTxt = New Module1.TextBoxEx
        Me.TMPTsTxt = New Module1.TextBoxEx
        Me._Frame4_8 = New System.Windows.Forms.GroupBox
        Me._MPTTAPOpt_1 = New Module1.RadioButtonEx
        Me._MPTTAPOpt_0 = New Module1.RadioButtonEx
        Me.TMPTeLbl = New System.Windows.Forms.Label
        Me.TMPTsLbl = New System.Windows.Forms.Label
        Me.MPTMCodeLbl = New System.Windows.Forms.Label
        Me.TableUpFrm = New System.Windows.Forms.GroupBox
        Me.TemxTxt = New Module1.TextBoxEx
        Me.TsmxTxt = New Module1.TextBoxEx
        Me._Frame4_7 = New System.Windows.Forms.GroupBox
        Me._TableUpOpt_1 = New Module1.RadioButtonEx
        Me._TableUpOpt_0 = New Module1.RadioButtonEx
        Me.TemxLbl = New System.Windows.Forms.Label
        Me.TsmxLbl = New System.Windows.Forms.Label
        Me.TableMCodeLbl = New System.Windows.Forms.Label
        Me.AddTimeBtn = New Module1.ButtonEx
        Me.DaixTxt = New Module1.TextBoxEx
        Me.PunchingFrm = New System.Windows.Forms.GroupBox
        Me.AyaxTxt = New Module1.TextBoxEx
        Me.AyixTxt = New Module1.TextBoxEx
        Me.AxaxTxt = New Module1.TextBoxEx
        Me.AxixTxt = New Module1.TextBoxEx
        Me.AxixYLbl = New System.Windows.Forms.Label
        Me.AxixXLbl = New System.Windows.Forms.Label
        Me.AxixMaxLbl = New System.Windows.Forms.Label
        Me.AxixMinLbl = New System.Windows.Forms.Label
        Me.Frame1 = New System.Windows.Forms.GroupBox
        Me.OgzxTxt = New Module1.TextBoxEx
        Me.OgyxTxt = New Module1.TextBoxEx
        Me.OgxxTxt = New Module1.TextBoxEx
        Me.OgxxLbl = New System.Windows.Forms.Label
        Me.OgyxLbl = New System.Windows.Forms.Label
        Me.OgzxLbl = New System.Windows.Forms.Label
        Me.TfmxCmb = New Module1.ComboBoxEx
        Me.StgxCmb = New Module1.ComboBoxEx
        Me._Frame4_6 = New System.Windows.Forms.GroupBox
        Me._MtpxOpt_1 = New Module1.RadioButtonEx
        Me._MtpxOpt_0 = New Module1.RadioButtonEx
        Me.EneFrm = New System.Windows.Forms.GroupBox
        Me._Frame4_5 = New System.Windows.Forms.GroupBox
        Me._EnexOpt_0 = New Module1.RadioButtonEx
        Me._EnexOpt_1 = New Module1.RadioButtonEx
        Me.EsmxTxt = New Module1.TextBoxEx
        Me.EemxTxt = New Module1.TextBoxEx
        Me.EneMCodeLbl = New System.Windows.Forms.Label
        Me.EsmxLbl = New System.Windows.Forms.Label
        Me.EemxLbl = New System.Windows.Forms.Label
        Me.AirBlowFrm = New System.Windows.Forms.GroupBox
        Me.AemxTxt = New Module1.TextBoxEx
        Me.AsmxTxt = New Module1.TextBoxEx
        Me._Frame4_4 = New System.Windows.Forms.GroupBox
        Me._AirxOpt_0 = New Module1.RadioButtonEx
        Me._AirxOpt_1 = New Module1.RadioButtonEx
        Me.AemxLbl = New System.Windows.Forms.Label
        Me.AsmxLbl = New System.Windows.Forms.Label
        Me.AirMCodeLbl = New System.Windows.Forms.Label
        Me.Frame2 = New System.Windows.Forms.GroupBox
        Me._Frame4_3 = New System.Windows.Forms.GroupBox
        Me._CrfxOpt_0 = New Module1.RadioButtonEx
        Me._CrfxOpt_1 = New Module1.RadioButtonEx
        Me.CydxTxt = New Module1.TextBoxEx
        Me.CyoxTxt = New Module1.TextBoxEx
        Me._Frame4_2 = New System.Windows.Forms.GroupBox
        Me._CatxOpt_0 = New Module1.RadioButtonEx
        Me._CatxOpt_1 = New Module1.RadioButtonEx
        Me.CmixTxt = New Module1.TextBoxEx
        Me._Frame4_1 = New System.Windows.Forms.GroupBox
        Me._CpfxOpt_0 = New Module1.RadioButtonEx
        Me._CpfxOpt_1 = New Module1.RadioButtonEx
        Me.CmxxTxt = New Module1.TextBoxEx
        Me._Label6_22 = New System.Windows.Forms.Label
        Me._Label6_21 = New System.Windows.Forms.Label
        Me.CyoxLbl = New System.Windows.Forms.Label
        Me._Label6_19 = New System.Windows.Forms.Label
        Me._Label6_18 = New System.Windows.Forms.Label
        Me._Label6_17 = New System.Windows.Forms.Label
        Me._Label6_16 = New System.Windows.Forms.Label
        Me.NbaxTxt = New Module1.TextBoxEx
        Me.NbpxTxt = New Module1.TextBoxEx
        Me.PrsxTxt = New Module1.TextBoxEx
        Me.HitxTxt = New Module1.TextBoxEx
        Me.MwtxTxt = New Module1.TextBoxEx
        Me._Frame4_0 = New System.Windows.Forms.GroupBox
        Me._PfmxOpt_1 = New Module1.RadioButtonEx
        Me._PfmxOpt_0 = New Module1.RadioButtonEx
        Me.TonxTxt = New Module1.TextBoxEx
        Me.SIUnitsLbl = New System.Windows.Forms.Label
        Me.DaixLbl = New System.Windows.Forms.Label
        Me.StgxLbl = New System.Windows.Forms.Label
        Me.TfmxLbl = New System.Windows.Forms.Label
        Me.McnTypeLbl = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.MtpxLbl = New System.Windows.Forms.Label
        Me.NbaxLbl = New System.Windows.Forms.Label
        Me.NbpxLbl = New System.Windows.Forms.Label
        Me.PrsxLbl = New System.Windows.Forms.Label
        Me.HitxLbl = New System.Windows.Forms.Label
        Me.MwtxLbl = New System.Windows.Forms.Label
        Me.PfmxLbl = New System.Windows.Forms.Label
        Me.TonxLbl = New System.Windows.Forms.Label
        Me.StgxCmbLbl = New System.Windows.Forms.Label
        Me.TfmxCmbLbl = New System.Windows.Forms.Label
        Me.NonDataLbl = New System.Windows.Forms.Label
        Me.AirxOpt = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
        Me.CatxOpt = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
        Me.CpfxOpt = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
        Me.CrfxOpt = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
        Me.EnexOpt = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
        Me.Frame4 = New Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray(Me.components)
        Me.Label6 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.MtpxOpt = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
        Me.PfmxOpt = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
        Me.TableUpOpt = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
        Me.MPTTAPOpt = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
        Me.BasePicInf.SuspendLayout()
        Me.Table_MPT_TAP.SuspendLayout()
        Me._Frame4_8.SuspendLayout()
        Me.TableUpFrm.SuspendLayout()
        Me._Frame4_7.SuspendLayout()
        Me.PunchingFrm.SuspendLayout()
        Me.Frame1.SuspendLayout()
        Me._Frame4_6.SuspendLayout()
        Me.EneFrm.SuspendLayout()
        Me._Frame4_5.SuspendLayout()
        Me.AirBlowFrm.SuspendLayout()
        Me._Frame4_4.SuspendLayout()
        Me.Frame2.SuspendLayout()
        Me._Frame4_3.SuspendLayout()
        Me._Frame4_2.SuspendLayout()
        Me._Frame4_1.SuspendLayout()
        Me._Frame4_0.SuspendLayout()
        CType(Me.AirxOpt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CatxOpt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CpfxOpt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CrfxOpt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EnexOpt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Frame4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MtpxOpt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PfmxOpt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TableUpOpt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MPTTAPOpt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BasePicInf
        '
        Me.BasePicInf.BackColor = System.Drawing.SystemColors.Control
        Me.BasePicInf.Controls.Add(Me.Table_MPT_TAP)
        Me.BasePicInf.Controls.Add(Me.TableUpFrm)
        Me.BasePicInf.Controls.Add(Me.AddTimeBtn)
        Me.BasePicInf.Controls.Add(Me.DaixTxt)
        Me.BasePicInf.Controls.Add(Me.PunchingFrm)
        Me.BasePicInf.Controls.Add(Me.Frame1)
        Me.BasePicInf.Controls.Add(Me.TfmxCmb)
        Me.BasePicInf.Controls.Add(Me.StgxCmb)
        Me.BasePicInf.Controls.Add(Me._Frame4_6)
        Me.BasePicInf.Controls.Add(Me.EneFrm)
        Me.BasePicInf.Controls.Add(Me.AirBlowFrm)
        Me.BasePicInf.Controls.Add(Me.Frame2)
        Me.BasePicInf.Controls.Add(Me.NbaxTxt)
        Me.BasePicInf.Controls.Add(Me.NbpxTxt)
        Me.BasePicInf.Controls.Add(Me.PrsxTxt)
        Me.BasePicInf.Controls.Add(Me.HitxTxt)
        Me.BasePicInf.Controls.Add(Me.MwtxTxt)
        Me.BasePicInf.Controls.Add(Me._Frame4_0)
        Me.BasePicInf.Controls.Add(Me.TonxTxt)
        Me.BasePicInf.Controls.Add(Me.SIUnitsLbl)
        Me.BasePicInf.Controls.Add(Me.DaixLbl)
        Me.BasePicInf.Controls.Add(Me.StgxLbl)
        Me.BasePicInf.Controls.Add(Me.TfmxLbl)
        Me.BasePicInf.Controls.Add(Me.McnTypeLbl)
        Me.BasePicInf.Controls.Add(Me.Label1)
        Me.BasePicInf.Controls.Add(Me.MtpxLbl)
        Me.BasePicInf.Controls.Add(Me.NbaxLbl)
        Me.BasePicInf.Controls.Add(Me.NbpxLbl)
        Me.BasePicInf.Controls.Add(Me.PrsxLbl)
        Me.BasePicInf.Controls.Add(Me.HitxLbl)
        Me.BasePicInf.Controls.Add(Me.MwtxLbl)
        Me.BasePicInf.Controls.Add(Me.PfmxLbl)
        Me.BasePicInf.Controls.Add(Me.TonxLbl)
        Me.BasePicInf.Controls.Add(Me.StgxCmbLbl)
        Me.BasePicInf.Controls.Add(Me.TfmxCmbLbl)
        Me.BasePicInf.Cursor = System.Windows.Forms.Cursors.Default
        Me.BasePicInf.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.BasePicInf, "BasePicInf")
        Me.BasePicInf.Name = "BasePicInf"
        Me.BasePicInf.TabStop = True
        '
        'Table_MPT_TAP
        '
        Me.Table_MPT_TAP.BackColor = System.Drawing.SystemColors.Control
        Me.Table_MPT_TAP.Controls.Add(Me.TMPTeTxt)
        Me.Table_MPT_TAP.Controls.Add(Me.TMPTsTxt)
        Me.Table_MPT_TAP.Controls.Add(Me._Frame4_8)
        Me.Table_MPT_TAP.Controls.Add(Me.TMPTeLbl)
        Me.Table_MPT_TAP.Controls.Add(Me.TMPTsLbl)
        Me.Table_MPT_TAP.Controls.Add(Me.MPTMCodeLbl)
        Me.Table_MPT_TAP.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.Table_MPT_TAP, "Table_MPT_TAP")
        Me.Table_MPT_TAP.Name = "Table_MPT_TAP"
        Me.Table_MPT_TAP.TabStop = False
        '
        'TMPTeTxt
        '
        Me.TMPTeTxt.AcceptsReturn = True
        Me.TMPTeTxt.BackColor = System.Drawing.SystemColors.Window
        Me.TMPTeTxt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TMPTeTxt.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.TMPTeTxt, "TMPTeTxt")
        Me.TMPTeTxt.Name = "TMPTeTxt"
        '
        'TMPTsTxt
        '
        Me.TMPTsTxt.AcceptsReturn = True
        Me.TMPTsTxt.BackColor = System.Drawing.SystemColors.Window
        Me.TMPTsTxt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TMPTsTxt.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.TMPTsTxt, "TMPTsTxt")
        Me.TMPTsTxt.Name = "TMPTsTxt"
        '
        '_Frame4_8
        '
        Me._Frame4_8.BackColor = System.Drawing.SystemColors.Control
        Me._Frame4_8.Controls.Add(Me._MPTTAPOpt_1)
        Me._Frame4_8.Controls.Add(Me._MPTTAPOpt_0)
        Me._Frame4_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame4.SetIndex(Me._Frame4_8, CType(8, Short))
        resources.ApplyResources(Me._Frame4_8, "_Frame4_8")
        Me._Frame4_8.Name = "_Frame4_8"
        Me._Frame4_8.TabStop = False
        '
        '_MPTTAPOpt_1
        '
        Me._MPTTAPOpt_1.BackColor = System.Drawing.SystemColors.Control
        Me._MPTTAPOpt_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._MPTTAPOpt_1.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me._MPTTAPOpt_1, "_MPTTAPOpt_1")
        Me.MPTTAPOpt.SetIndex(Me._MPTTAPOpt_1, CType(1, Short))
        Me._MPTTAPOpt_1.Name = "_MPTTAPOpt_1"
        Me._MPTTAPOpt_1.TabStop = True
        Me._MPTTAPOpt_1.UseVisualStyleBackColor = False
        '
        '_MPTTAPOpt_0
        '
        Me._MPTTAPOpt_0.BackColor = System.Drawing.SystemColors.Control
        Me._MPTTAPOpt_0.Checked = True
        Me._MPTTAPOpt_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._MPTTAPOpt_0.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me._MPTTAPOpt_0, "_MPTTAPOpt_0")
        Me.MPTTAPOpt.SetIndex(Me._MPTTAPOpt_0, CType(0, Short))
        Me._MPTTAPOpt_0.Name = "_MPTTAPOpt_0"
        Me._MPTTAPOpt_0.TabStop = True
        Me._MPTTAPOpt_0.UseVisualStyleBackColor = False
        '
        'TMPTeLbl
        '
        Me.TMPTeLbl.BackColor = System.Drawing.SystemColors.Control
        Me.TMPTeLbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.TMPTeLbl.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.TMPTeLbl, "TMPTeLbl")
        Me.TMPTeLbl.Name = "TMPTeLbl"
        '
        'TMPTsLbl
        '
        resources.ApplyResources(Me.TMPTsLbl, "TMPTsLbl")
        Me.TMPTsLbl.BackColor = System.Drawing.SystemColors.Control
        Me.TMPTsLbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.TMPTsLbl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TMPTsLbl.Name = "TMPTsLbl"
        '
        'MPTMCodeLbl
        '
        resources.ApplyResources(Me.MPTMCodeLbl, "MPTMCodeLbl")
        Me.MPTMCodeLbl.BackColor = System.Drawing.SystemColors.Control
        Me.MPTMCodeLbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.MPTMCodeLbl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MPTMCodeLbl.Name = "MPTMCodeLbl"
        '
        'TableUpFrm
        '
        Me.TableUpFrm.BackColor = System.Drawing.SystemColors.Control
        Me.TableUpFrm.Controls.Add(Me.TemxTxt)
        Me.TableUpFrm.Controls.Add(Me.TsmxTxt)
        Me.TableUpFrm.Controls.Add(Me._Frame4_7)
        Me.TableUpFrm.Controls.Add(Me.TemxLbl)
        Me.TableUpFrm.Controls.Add(Me.TsmxLbl)
        Me.TableUpFrm.Controls.Add(Me.TableMCodeLbl)
        Me.TableUpFrm.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.TableUpFrm, "TableUpFrm")
        Me.TableUpFrm.Name = "TableUpFrm"
        Me.TableUpFrm.TabStop = False
        '
        'TemxTxt
        '
        Me.TemxTxt.AcceptsReturn = True
        Me.TemxTxt.BackColor = System.Drawing.SystemColors.Window
        Me.TemxTxt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TemxTxt.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.TemxTxt, "TemxTxt")
        Me.TemxTxt.Name = "TemxTxt"
        '
        'TsmxTxt
        '
        Me.TsmxTxt.AcceptsReturn = True
        Me.TsmxTxt.BackColor = System.Drawing.SystemColors.Window
        Me.TsmxTxt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TsmxTxt.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.TsmxTxt, "TsmxTxt")
        Me.TsmxTxt.Name = "TsmxTxt"
        '
        '_Frame4_7
        '
        Me._Frame4_7.BackColor = System.Drawing.SystemColors.Control
        Me._Frame4_7.Controls.Add(Me._TableUpOpt_1)
        Me._Frame4_7.Controls.Add(Me._TableUpOpt_0)
        Me._Frame4_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame4.SetIndex(Me._Frame4_7, CType(7, Short))
        resources.ApplyResources(Me._Frame4_7, "_Frame4_7")
        Me._Frame4_7.Name = "_Frame4_7"
        Me._Frame4_7.TabStop = False
        '
        '_TableUpOpt_1
        '
        Me._TableUpOpt_1.BackColor = System.Drawing.SystemColors.Control
        Me._TableUpOpt_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._TableUpOpt_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TableUpOpt.SetIndex(Me._TableUpOpt_1, CType(1, Short))
        resources.ApplyResources(Me._TableUpOpt_1, "_TableUpOpt_1")
        Me._TableUpOpt_1.Name = "_TableUpOpt_1"
        Me._TableUpOpt_1.TabStop = True
        Me._TableUpOpt_1.UseVisualStyleBackColor = False
        '
        '_TableUpOpt_0
        '
        Me._TableUpOpt_0.BackColor = System.Drawing.SystemColors.Control
        Me._TableUpOpt_0.Checked = True
        Me._TableUpOpt_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._TableUpOpt_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TableUpOpt.SetIndex(Me._TableUpOpt_0, CType(0, Short))
        resources.ApplyResources(Me._TableUpOpt_0, "_TableUpOpt_0")
        Me._TableUpOpt_0.Name = "_TableUpOpt_0"
        Me._TableUpOpt_0.TabStop = True
        Me._TableUpOpt_0.UseVisualStyleBackColor = False
        '
        'TemxLbl
        '
        Me.TemxLbl.BackColor = System.Drawing.SystemColors.Control
        Me.TemxLbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.TemxLbl.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.TemxLbl, "TemxLbl")
        Me.TemxLbl.Name = "TemxLbl"
        '
        'TsmxLbl
        '
        resources.ApplyResources(Me.TsmxLbl, "TsmxLbl")
        Me.TsmxLbl.BackColor = System.Drawing.SystemColors.Control
        Me.TsmxLbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.TsmxLbl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TsmxLbl.Name = "TsmxLbl"
        '
        'TableMCodeLbl
        '
        resources.ApplyResources(Me.TableMCodeLbl, "TableMCodeLbl")
        Me.TableMCodeLbl.BackColor = System.Drawing.SystemColors.Control
        Me.TableMCodeLbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.TableMCodeLbl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TableMCodeLbl.Name = "TableMCodeLbl"
        '
        'AddTimeBtn
        '
        Me.AddTimeBtn.BackColor = System.Drawing.SystemColors.Control
        Me.AddTimeBtn.Cursor = System.Windows.Forms.Cursors.Default
        Me.AddTimeBtn.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.AddTimeBtn, "AddTimeBtn")
        Me.AddTimeBtn.Name = "AddTimeBtn"
        Me.AddTimeBtn.UseVisualStyleBackColor = False
        '
        'DaixTxt
        '
        Me.DaixTxt.AcceptsReturn = True
        Me.DaixTxt.BackColor = System.Drawing.SystemColors.Window
        Me.DaixTxt.Cursor = System.Windows.Forms.Cursors.IBeam
        resources.ApplyResources(Me.DaixTxt, "DaixTxt")
        Me.DaixTxt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.DaixTxt.Name = "DaixTxt"
        '
        'PunchingFrm
        '
        Me.PunchingFrm.BackColor = System.Drawing.SystemColors.Control
        Me.PunchingFrm.Controls.Add(Me.AyaxTxt)
        Me.PunchingFrm.Controls.Add(Me.AyixTxt)
        Me.PunchingFrm.Controls.Add(Me.AxaxTxt)
        Me.PunchingFrm.Controls.Add(Me.AxixTxt)
        Me.PunchingFrm.Controls.Add(Me.AxixYLbl)
        Me.PunchingFrm.Controls.Add(Me.AxixXLbl)
        Me.PunchingFrm.Controls.Add(Me.AxixMaxLbl)
        Me.PunchingFrm.Controls.Add(Me.AxixMinLbl)
        Me.PunchingFrm.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.PunchingFrm, "PunchingFrm")
        Me.PunchingFrm.Name = "PunchingFrm"
        Me.PunchingFrm.TabStop = False
        '
        'AyaxTxt
        '
        Me.AyaxTxt.AcceptsReturn = True
        Me.AyaxTxt.BackColor = System.Drawing.SystemColors.Window
        Me.AyaxTxt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.AyaxTxt.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.AyaxTxt, "AyaxTxt")
        Me.AyaxTxt.Name = "AyaxTxt"
        '
        'AyixTxt
        '
        Me.AyixTxt.AcceptsReturn = True
        Me.AyixTxt.BackColor = System.Drawing.SystemColors.Window
        Me.AyixTxt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.AyixTxt.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.AyixTxt, "AyixTxt")
        Me.AyixTxt.Name = "AyixTxt"
        '
        'AxaxTxt
        '
        Me.AxaxTxt.AcceptsReturn = True
        Me.AxaxTxt.BackColor = System.Drawing.SystemColors.Window
        Me.AxaxTxt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.AxaxTxt.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.AxaxTxt, "AxaxTxt")
        Me.AxaxTxt.Name = "AxaxTxt"
        '
        'AxixTxt
        '
        Me.AxixTxt.AcceptsReturn = True
        Me.AxixTxt.BackColor = System.Drawing.SystemColors.Window
        Me.AxixTxt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.AxixTxt.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.AxixTxt, "AxixTxt")
        Me.AxixTxt.Name = "AxixTxt"
        '
        'AxixYLbl
        '
        resources.ApplyResources(Me.AxixYLbl, "AxixYLbl")
        Me.AxixYLbl.BackColor = System.Drawing.SystemColors.Control
        Me.AxixYLbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.AxixYLbl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.AxixYLbl.Name = "AxixYLbl"
        '
        'AxixXLbl
        '
        resources.ApplyResources(Me.AxixXLbl, "AxixXLbl")
        Me.AxixXLbl.BackColor = System.Drawing.SystemColors.Control
        Me.AxixXLbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.AxixXLbl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.AxixXLbl.Name = "AxixXLbl"
        '
        'AxixMaxLbl
        '
        resources.ApplyResources(Me.AxixMaxLbl, "AxixMaxLbl")
        Me.AxixMaxLbl.BackColor = System.Drawing.SystemColors.Control
        Me.AxixMaxLbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.AxixMaxLbl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.AxixMaxLbl.Name = "AxixMaxLbl"
        '
        'AxixMinLbl
        '
        resources.ApplyResources(Me.AxixMinLbl, "AxixMinLbl")
        Me.AxixMinLbl.BackColor = System.Drawing.SystemColors.Control
        Me.AxixMinLbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.AxixMinLbl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.AxixMinLbl.Name = "AxixMinLbl"
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.SystemColors.Control
        Me.Frame1.Controls.Add(Me.OgzxTxt)
        Me.Frame1.Controls.Add(Me.OgyxTxt)
        Me.Frame1.Controls.Add(Me.OgxxTxt)
        Me.Frame1.Controls.Add(Me.OgxxLbl)
        Me.Frame1.Controls.Add(Me.OgyxLbl)
        Me.Frame1.Controls.Add(Me.OgzxLbl)
        Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.Frame1, "Frame1")
        Me.Frame1.Name = "Frame1"
        Me.Frame1.TabStop = False
        '
        'OgzxTxt
        '
        Me.OgzxTxt.AcceptsReturn = True
        Me.OgzxTxt.BackColor = System.Drawing.SystemColors.Window
        Me.OgzxTxt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.OgzxTxt.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.OgzxTxt, "OgzxTxt")
        Me.OgzxTxt.Name = "OgzxTxt"
        '
        'OgyxTxt
        '
        Me.OgyxTxt.AcceptsReturn = True
        Me.OgyxTxt.BackColor = System.Drawing.SystemColors.Window
        Me.OgyxTxt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.OgyxTxt.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.OgyxTxt, "OgyxTxt")
        Me.OgyxTxt.Name = "OgyxTxt"
        '
        'OgxxTxt
        '
        Me.OgxxTxt.AcceptsReturn = True
        Me.OgxxTxt.BackColor = System.Drawing.SystemColors.Window
        Me.OgxxTxt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.OgxxTxt.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.OgxxTxt, "OgxxTxt")
        Me.OgxxTxt.Name = "OgxxTxt"
        '
        'OgxxLbl
        '
        Me.OgxxLbl.BackColor = System.Drawing.SystemColors.Control
        Me.OgxxLbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.OgxxLbl.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.OgxxLbl, "OgxxLbl")
        Me.OgxxLbl.Name = "OgxxLbl"
        '
        'OgyxLbl
        '
        Me.OgyxLbl.BackColor = System.Drawing.SystemColors.Control
        Me.OgyxLbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.OgyxLbl.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.OgyxLbl, "OgyxLbl")
        Me.OgyxLbl.Name = "OgyxLbl"
        '
        'OgzxLbl
        '
        Me.OgzxLbl.BackColor = System.Drawing.SystemColors.Control
        Me.OgzxLbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.OgzxLbl.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.OgzxLbl, "OgzxLbl")
        Me.OgzxLbl.Name = "OgzxLbl"
        '
        'TfmxCmb
        '
        Me.TfmxCmb.BackColor = System.Drawing.SystemColors.Window
        Me.TfmxCmb.Cursor = System.Windows.Forms.Cursors.Default
        Me.TfmxCmb.DropDownHeight = 80
        Me.TfmxCmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TfmxCmb.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.TfmxCmb, "TfmxCmb")
        Me.TfmxCmb.Name = "TfmxCmb"
        '
        'StgxCmb
        '
        Me.StgxCmb.BackColor = System.Drawing.SystemColors.Window
        Me.StgxCmb.Cursor = System.Windows.Forms.Cursors.Default
        Me.StgxCmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.StgxCmb.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.StgxCmb, "StgxCmb")
        Me.StgxCmb.Name = "StgxCmb"
        '
        '_Frame4_6
        '
        Me._Frame4_6.BackColor = System.Drawing.SystemColors.Control
        Me._Frame4_6.Controls.Add(Me._MtpxOpt_1)
        Me._Frame4_6.Controls.Add(Me._MtpxOpt_0)
        Me._Frame4_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame4.SetIndex(Me._Frame4_6, CType(6, Short))
        resources.ApplyResources(Me._Frame4_6, "_Frame4_6")
        Me._Frame4_6.Name = "_Frame4_6"
        Me._Frame4_6.TabStop = False
        '
        '_MtpxOpt_1
        '
        Me._MtpxOpt_1.BackColor = System.Drawing.SystemColors.Control
        Me._MtpxOpt_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._MtpxOpt_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MtpxOpt.SetIndex(Me._MtpxOpt_1, CType(1, Short))
        resources.ApplyResources(Me._MtpxOpt_1, "_MtpxOpt_1")
        Me._MtpxOpt_1.Name = "_MtpxOpt_1"
        Me._MtpxOpt_1.TabStop = True
        Me._MtpxOpt_1.UseVisualStyleBackColor = False
        '
        '_MtpxOpt_0
        '
        Me._MtpxOpt_0.BackColor = System.Drawing.SystemColors.Control
        Me._MtpxOpt_0.Checked = True
        Me._MtpxOpt_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._MtpxOpt_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MtpxOpt.SetIndex(Me._MtpxOpt_0, CType(0, Short))
        resources.ApplyResources(Me._MtpxOpt_0, "_MtpxOpt_0")
        Me._MtpxOpt_0.Name = "_MtpxOpt_0"
        Me._MtpxOpt_0.TabStop = True
        Me._MtpxOpt_0.UseVisualStyleBackColor = False
        '
        'EneFrm
        '
        Me.EneFrm.BackColor = System.Drawing.SystemColors.Control
        Me.EneFrm.Controls.Add(Me._Frame4_5)
        Me.EneFrm.Controls.Add(Me.EsmxTxt)
        Me.EneFrm.Controls.Add(Me.EemxTxt)
        Me.EneFrm.Controls.Add(Me.EneMCodeLbl)
        Me.EneFrm.Controls.Add(Me.EsmxLbl)
        Me.EneFrm.Controls.Add(Me.EemxLbl)
        Me.EneFrm.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.EneFrm, "EneFrm")
        Me.EneFrm.Name = "EneFrm"
        Me.EneFrm.TabStop = False
        '
        '_Frame4_5
        '
        Me._Frame4_5.BackColor = System.Drawing.SystemColors.Control
        Me._Frame4_5.Controls.Add(Me._EnexOpt_0)
        Me._Frame4_5.Controls.Add(Me._EnexOpt_1)
        Me._Frame4_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame4.SetIndex(Me._Frame4_5, CType(5, Short))
        resources.ApplyResources(Me._Frame4_5, "_Frame4_5")
        Me._Frame4_5.Name = "_Frame4_5"
        Me._Frame4_5.TabStop = False
        '
        '_EnexOpt_0
        '
        Me._EnexOpt_0.BackColor = System.Drawing.SystemColors.Control
        Me._EnexOpt_0.Checked = True
        Me._EnexOpt_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._EnexOpt_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EnexOpt.SetIndex(Me._EnexOpt_0, CType(0, Short))
        resources.ApplyResources(Me._EnexOpt_0, "_EnexOpt_0")
        Me._EnexOpt_0.Name = "_EnexOpt_0"
        Me._EnexOpt_0.TabStop = True
        Me._EnexOpt_0.UseVisualStyleBackColor = False
        '
        '_EnexOpt_1
        '
        Me._EnexOpt_1.BackColor = System.Drawing.SystemColors.Control
        Me._EnexOpt_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._EnexOpt_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EnexOpt.SetIndex(Me._EnexOpt_1, CType(1, Short))
        resources.ApplyResources(Me._EnexOpt_1, "_EnexOpt_1")
        Me._EnexOpt_1.Name = "_EnexOpt_1"
        Me._EnexOpt_1.TabStop = True
        Me._EnexOpt_1.UseVisualStyleBackColor = False
        '
        'EsmxTxt
        '
        Me.EsmxTxt.AcceptsReturn = True
        Me.EsmxTxt.BackColor = System.Drawing.SystemColors.Window
        Me.EsmxTxt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.EsmxTxt.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.EsmxTxt, "EsmxTxt")
        Me.EsmxTxt.Name = "EsmxTxt"
        '
        'EemxTxt
        '
        Me.EemxTxt.AcceptsReturn = True
        Me.EemxTxt.BackColor = System.Drawing.SystemColors.Window
        Me.EemxTxt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.EemxTxt.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.EemxTxt, "EemxTxt")
        Me.EemxTxt.Name = "EemxTxt"
        '
        'EneMCodeLbl
        '
        resources.ApplyResources(Me.EneMCodeLbl, "EneMCodeLbl")
        Me.EneMCodeLbl.BackColor = System.Drawing.SystemColors.Control
        Me.EneMCodeLbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.EneMCodeLbl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EneMCodeLbl.Name = "EneMCodeLbl"
        '
        'EsmxLbl
        '
        resources.ApplyResources(Me.EsmxLbl, "EsmxLbl")
        Me.EsmxLbl.BackColor = System.Drawing.SystemColors.Control
        Me.EsmxLbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.EsmxLbl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EsmxLbl.Name = "EsmxLbl"
        '
        'EemxLbl
        '
        Me.EemxLbl.BackColor = System.Drawing.SystemColors.Control
        Me.EemxLbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.EemxLbl.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.EemxLbl, "EemxLbl")
        Me.EemxLbl.Name = "EemxLbl"
        '
        'AirBlowFrm
        '
        Me.AirBlowFrm.BackColor = System.Drawing.SystemColors.Control
        Me.AirBlowFrm.Controls.Add(Me.AemxTxt)
        Me.AirBlowFrm.Controls.Add(Me.AsmxTxt)
        Me.AirBlowFrm.Controls.Add(Me._Frame4_4)
        Me.AirBlowFrm.Controls.Add(Me.AemxLbl)
        Me.AirBlowFrm.Controls.Add(Me.AsmxLbl)
        Me.AirBlowFrm.Controls.Add(Me.AirMCodeLbl)
        Me.AirBlowFrm.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.AirBlowFrm, "AirBlowFrm")
        Me.AirBlowFrm.Name = "AirBlowFrm"
        Me.AirBlowFrm.TabStop = False
        '
        'AemxTxt
        '
        Me.AemxTxt.AcceptsReturn = True
        Me.AemxTxt.BackColor = System.Drawing.SystemColors.Window
        Me.AemxTxt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.AemxTxt.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.AemxTxt, "AemxTxt")
        Me.AemxTxt.Name = "AemxTxt"
        '
        'AsmxTxt
        '
        Me.AsmxTxt.AcceptsReturn = True
        Me.AsmxTxt.BackColor = System.Drawing.SystemColors.Window
        Me.AsmxTxt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.AsmxTxt.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.AsmxTxt, "AsmxTxt")
        Me.AsmxTxt.Name = "AsmxTxt"
        '
        '_Frame4_4
        '
        Me._Frame4_4.BackColor = System.Drawing.SystemColors.Control
        Me._Frame4_4.Controls.Add(Me._AirxOpt_0)
        Me._Frame4_4.Controls.Add(Me._AirxOpt_1)
        Me._Frame4_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame4.SetIndex(Me._Frame4_4, CType(4, Short))
        resources.ApplyResources(Me._Frame4_4, "_Frame4_4")
        Me._Frame4_4.Name = "_Frame4_4"
        Me._Frame4_4.TabStop = False
        '
        '_AirxOpt_0
        '
        Me._AirxOpt_0.BackColor = System.Drawing.SystemColors.Control
        Me._AirxOpt_0.Checked = True
        Me._AirxOpt_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._AirxOpt_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.AirxOpt.SetIndex(Me._AirxOpt_0, CType(0, Short))
        resources.ApplyResources(Me._AirxOpt_0, "_AirxOpt_0")
        Me._AirxOpt_0.Name = "_AirxOpt_0"
        Me._AirxOpt_0.TabStop = True
        Me._AirxOpt_0.UseVisualStyleBackColor = False
        '
        '_AirxOpt_1
        '
        Me._AirxOpt_1.BackColor = System.Drawing.SystemColors.Control
        Me._AirxOpt_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._AirxOpt_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.AirxOpt.SetIndex(Me._AirxOpt_1, CType(1, Short))
        resources.ApplyResources(Me._AirxOpt_1, "_AirxOpt_1")
        Me._AirxOpt_1.Name = "_AirxOpt_1"
        Me._AirxOpt_1.TabStop = True
        Me._AirxOpt_1.UseVisualStyleBackColor = False
        '
        'AemxLbl
        '
        Me.AemxLbl.BackColor = System.Drawing.SystemColors.Control
        Me.AemxLbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.AemxLbl.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.AemxLbl, "AemxLbl")
        Me.AemxLbl.Name = "AemxLbl"
        '
        'AsmxLbl
        '
        resources.ApplyResources(Me.AsmxLbl, "AsmxLbl")
        Me.AsmxLbl.BackColor = System.Drawing.SystemColors.Control
        Me.AsmxLbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.AsmxLbl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.AsmxLbl.Name = "AsmxLbl"
        '
        'AirMCodeLbl
        '
        resources.ApplyResources(Me.AirMCodeLbl, "AirMCodeLbl")
        Me.AirMCodeLbl.BackColor = System.Drawing.SystemColors.Control
        Me.AirMCodeLbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.AirMCodeLbl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.AirMCodeLbl.Name = "AirMCodeLbl"
        '
        'Frame2
        '
        Me.Frame2.BackColor = System.Drawing.SystemColors.Control
        Me.Frame2.Controls.Add(Me._Frame4_3)
        Me.Frame2.Controls.Add(Me.CydxTxt)
        Me.Frame2.Controls.Add(Me.CyoxTxt)
        Me.Frame2.Controls.Add(Me._Frame4_2)
        Me.Frame2.Controls.Add(Me.CmixTxt)
        Me.Frame2.Controls.Add(Me._Frame4_1)
        Me.Frame2.Controls.Add(Me.CmxxTxt)
        Me.Frame2.Controls.Add(Me._Label6_22)
        Me.Frame2.Controls.Add(Me._Label6_21)
        Me.Frame2.Controls.Add(Me.CyoxLbl)
        Me.Frame2.Controls.Add(Me._Label6_19)
        Me.Frame2.Controls.Add(Me._Label6_18)
        Me.Frame2.Controls.Add(Me._Label6_17)
        Me.Frame2.Controls.Add(Me._Label6_16)
        Me.Frame2.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.Frame2, "Frame2")
        Me.Frame2.Name = "Frame2"
        Me.Frame2.TabStop = False
        '
        '_Frame4_3
        '
        Me._Frame4_3.BackColor = System.Drawing.SystemColors.Control
        Me._Frame4_3.Controls.Add(Me._CrfxOpt_0)
        Me._Frame4_3.Controls.Add(Me._CrfxOpt_1)
        Me._Frame4_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame4.SetIndex(Me._Frame4_3, CType(3, Short))
        resources.ApplyResources(Me._Frame4_3, "_Frame4_3")
        Me._Frame4_3.Name = "_Frame4_3"
        Me._Frame4_3.TabStop = False
        '
        '_CrfxOpt_0
        '
        Me._CrfxOpt_0.BackColor = System.Drawing.SystemColors.Control
        Me._CrfxOpt_0.Checked = True
        Me._CrfxOpt_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._CrfxOpt_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CrfxOpt.SetIndex(Me._CrfxOpt_0, CType(0, Short))
        resources.ApplyResources(Me._CrfxOpt_0, "_CrfxOpt_0")
        Me._CrfxOpt_0.Name = "_CrfxOpt_0"
        Me._CrfxOpt_0.TabStop = True
        Me._CrfxOpt_0.UseVisualStyleBackColor = False
        '
        '_CrfxOpt_1
        '
        Me._CrfxOpt_1.BackColor = System.Drawing.SystemColors.Control
        Me._CrfxOpt_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._CrfxOpt_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CrfxOpt.SetIndex(Me._CrfxOpt_1, CType(1, Short))
        resources.ApplyResources(Me._CrfxOpt_1, "_CrfxOpt_1")
        Me._CrfxOpt_1.Name = "_CrfxOpt_1"
        Me._CrfxOpt_1.TabStop = True
        Me._CrfxOpt_1.UseVisualStyleBackColor = False
        '
        'CydxTxt
        '
        Me.CydxTxt.AcceptsReturn = True
        Me.CydxTxt.BackColor = System.Drawing.SystemColors.Window
        Me.CydxTxt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.CydxTxt.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.CydxTxt, "CydxTxt")
        Me.CydxTxt.Name = "CydxTxt"
        '
        'CyoxTxt
        '
        Me.CyoxTxt.AcceptsReturn = True
        Me.CyoxTxt.BackColor = System.Drawing.SystemColors.Window
        Me.CyoxTxt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.CyoxTxt.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.CyoxTxt, "CyoxTxt")
        Me.CyoxTxt.Name = "CyoxTxt"
        '
        '_Frame4_2
        '
        Me._Frame4_2.BackColor = System.Drawing.SystemColors.Control
        Me._Frame4_2.Controls.Add(Me._CatxOpt_0)
        Me._Frame4_2.Controls.Add(Me._CatxOpt_1)
        Me._Frame4_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame4.SetIndex(Me._Frame4_2, CType(2, Short))
        resources.ApplyResources(Me._Frame4_2, "_Frame4_2")
        Me._Frame4_2.Name = "_Frame4_2"
        Me._Frame4_2.TabStop = False
        '
        '_CatxOpt_0
        '
        Me._CatxOpt_0.BackColor = System.Drawing.SystemColors.Control
        Me._CatxOpt_0.Checked = True
        Me._CatxOpt_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._CatxOpt_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CatxOpt.SetIndex(Me._CatxOpt_0, CType(0, Short))
        resources.ApplyResources(Me._CatxOpt_0, "_CatxOpt_0")
        Me._CatxOpt_0.Name = "_CatxOpt_0"
        Me._CatxOpt_0.TabStop = True
        Me._CatxOpt_0.UseVisualStyleBackColor = False
        '
        '_CatxOpt_1
        '
        Me._CatxOpt_1.BackColor = System.Drawing.SystemColors.Control
        Me._CatxOpt_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._CatxOpt_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CatxOpt.SetIndex(Me._CatxOpt_1, CType(1, Short))
        resources.ApplyResources(Me._CatxOpt_1, "_CatxOpt_1")
        Me._CatxOpt_1.Name = "_CatxOpt_1"
        Me._CatxOpt_1.TabStop = True
        Me._CatxOpt_1.UseVisualStyleBackColor = False
        '
        'CmixTxt
        '
        Me.CmixTxt.AcceptsReturn = True
        Me.CmixTxt.BackColor = System.Drawing.SystemColors.Window
        Me.CmixTxt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.CmixTxt.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.CmixTxt, "CmixTxt")
        Me.CmixTxt.Name = "CmixTxt"
        '
        '_Frame4_1
        '
        Me._Frame4_1.BackColor = System.Drawing.SystemColors.Control
        Me._Frame4_1.Controls.Add(Me._CpfxOpt_0)
        Me._Frame4_1.Controls.Add(Me._CpfxOpt_1)
        Me._Frame4_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame4.SetIndex(Me._Frame4_1, CType(1, Short))
        resources.ApplyResources(Me._Frame4_1, "_Frame4_1")
        Me._Frame4_1.Name = "_Frame4_1"
        Me._Frame4_1.TabStop = False
        '
        '_CpfxOpt_0
        '
        Me._CpfxOpt_0.BackColor = System.Drawing.SystemColors.Control
        Me._CpfxOpt_0.Checked = True
        Me._CpfxOpt_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._CpfxOpt_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CpfxOpt.SetIndex(Me._CpfxOpt_0, CType(0, Short))
        resources.ApplyResources(Me._CpfxOpt_0, "_CpfxOpt_0")
        Me._CpfxOpt_0.Name = "_CpfxOpt_0"
        Me._CpfxOpt_0.TabStop = True
        Me._CpfxOpt_0.UseVisualStyleBackColor = False
        '
        '_CpfxOpt_1
        '
        Me._CpfxOpt_1.BackColor = System.Drawing.SystemColors.Control
        Me._CpfxOpt_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._CpfxOpt_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CpfxOpt.SetIndex(Me._CpfxOpt_1, CType(1, Short))
        resources.ApplyResources(Me._CpfxOpt_1, "_CpfxOpt_1")
        Me._CpfxOpt_1.Name = "_CpfxOpt_1"
        Me._CpfxOpt_1.TabStop = True
        Me._CpfxOpt_1.UseVisualStyleBackColor = False
        '
        'CmxxTxt
        '
        Me.CmxxTxt.AcceptsReturn = True
        Me.CmxxTxt.BackColor = System.Drawing.SystemColors.Window
        Me.CmxxTxt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.CmxxTxt.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.CmxxTxt, "CmxxTxt")
        Me.CmxxTxt.Name = "CmxxTxt"
        '
        '_Label6_22
        '
        resources.ApplyResources(Me._Label6_22, "_Label6_22")
        Me._Label6_22.BackColor = System.Drawing.SystemColors.Control
        Me._Label6_22.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label6_22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.SetIndex(Me._Label6_22, CType(22, Short))
        Me._Label6_22.Name = "_Label6_22"
        '
        '_Label6_21
        '
        resources.ApplyResources(Me._Label6_21, "_Label6_21")
        Me._Label6_21.BackColor = System.Drawing.SystemColors.Control
        Me._Label6_21.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label6_21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.SetIndex(Me._Label6_21, CType(21, Short))
        Me._Label6_21.Name = "_Label6_21"
        '
        'CyoxLbl
        '
        resources.ApplyResources(Me.CyoxLbl, "CyoxLbl")
        Me.CyoxLbl.BackColor = System.Drawing.SystemColors.Control
        Me.CyoxLbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.CyoxLbl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CyoxLbl.Name = "CyoxLbl"
        '
        '_Label6_19
        '
        resources.ApplyResources(Me._Label6_19, "_Label6_19")
        Me._Label6_19.BackColor = System.Drawing.SystemColors.Control
        Me._Label6_19.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label6_19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.SetIndex(Me._Label6_19, CType(19, Short))
        Me._Label6_19.Name = "_Label6_19"
        '
        '_Label6_18
        '
        resources.ApplyResources(Me._Label6_18, "_Label6_18")
        Me._Label6_18.BackColor = System.Drawing.SystemColors.Control
        Me._Label6_18.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label6_18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.SetIndex(Me._Label6_18, CType(18, Short))
        Me._Label6_18.Name = "_Label6_18"
        '
        '_Label6_17
        '
        resources.ApplyResources(Me._Label6_17, "_Label6_17")
        Me._Label6_17.BackColor = System.Drawing.SystemColors.Control
        Me._Label6_17.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label6_17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.SetIndex(Me._Label6_17, CType(17, Short))
        Me._Label6_17.Name = "_Label6_17"
        '
        '_Label6_16
        '
        resources.ApplyResources(Me._Label6_16, "_Label6_16")
        Me._Label6_16.BackColor = System.Drawing.SystemColors.Control
        Me._Label6_16.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label6_16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.SetIndex(Me._Label6_16, CType(16, Short))
        Me._Label6_16.Name = "_Label6_16"
        '
        'NbaxTxt
        '
        Me.NbaxTxt.AcceptsReturn = True
        Me.NbaxTxt.BackColor = System.Drawing.SystemColors.Window
        Me.NbaxTxt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.NbaxTxt.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.NbaxTxt, "NbaxTxt")
        Me.NbaxTxt.Name = "NbaxTxt"
        '
        'NbpxTxt
        '
        Me.NbpxTxt.AcceptsReturn = True
        Me.NbpxTxt.BackColor = System.Drawing.SystemColors.Window
        Me.NbpxTxt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.NbpxTxt.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.NbpxTxt, "NbpxTxt")
        Me.NbpxTxt.Name = "NbpxTxt"
        '
        'PrsxTxt
        '
        Me.PrsxTxt.AcceptsReturn = True
        Me.PrsxTxt.BackColor = System.Drawing.SystemColors.Window
        Me.PrsxTxt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.PrsxTxt.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.PrsxTxt, "PrsxTxt")
        Me.PrsxTxt.Name = "PrsxTxt"
        '
        'HitxTxt
        '
        Me.HitxTxt.AcceptsReturn = True
        Me.HitxTxt.BackColor = System.Drawing.SystemColors.Window
        Me.HitxTxt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.HitxTxt.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.HitxTxt, "HitxTxt")
        Me.HitxTxt.Name = "HitxTxt"
        '
        'MwtxTxt
        '
        Me.MwtxTxt.AcceptsReturn = True
        Me.MwtxTxt.BackColor = System.Drawing.SystemColors.Window
        Me.MwtxTxt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.MwtxTxt.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.MwtxTxt, "MwtxTxt")
        Me.MwtxTxt.Name = "MwtxTxt"
        '
        '_Frame4_0
        '
        Me._Frame4_0.BackColor = System.Drawing.SystemColors.Control
        Me._Frame4_0.Controls.Add(Me._PfmxOpt_1)
        Me._Frame4_0.Controls.Add(Me._PfmxOpt_0)
        Me._Frame4_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame4.SetIndex(Me._Frame4_0, CType(0, Short))
        resources.ApplyResources(Me._Frame4_0, "_Frame4_0")
        Me._Frame4_0.Name = "_Frame4_0"
        Me._Frame4_0.TabStop = False
        '
        '_PfmxOpt_1
        '
        Me._PfmxOpt_1.BackColor = System.Drawing.SystemColors.Control
        Me._PfmxOpt_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._PfmxOpt_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PfmxOpt.SetIndex(Me._PfmxOpt_1, CType(1, Short))
        resources.ApplyResources(Me._PfmxOpt_1, "_PfmxOpt_1")
        Me._PfmxOpt_1.Name = "_PfmxOpt_1"
        Me._PfmxOpt_1.TabStop = True
        Me._PfmxOpt_1.UseVisualStyleBackColor = False
        '
        '_PfmxOpt_0
        '
        Me._PfmxOpt_0.BackColor = System.Drawing.SystemColors.Control
        Me._PfmxOpt_0.Checked = True
        Me._PfmxOpt_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._PfmxOpt_0.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me._PfmxOpt_0, "_PfmxOpt_0")
        Me.PfmxOpt.SetIndex(Me._PfmxOpt_0, CType(0, Short))
        Me._PfmxOpt_0.Name = "_PfmxOpt_0"
        Me._PfmxOpt_0.TabStop = True
        Me._PfmxOpt_0.UseVisualStyleBackColor = False
        '
        'TonxTxt
        '
        Me.TonxTxt.AcceptsReturn = True
        Me.TonxTxt.BackColor = System.Drawing.SystemColors.Window
        Me.TonxTxt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TonxTxt.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.TonxTxt, "TonxTxt")
        Me.TonxTxt.Name = "TonxTxt"
        '
        'SIUnitsLbl
        '
        Me.SIUnitsLbl.BackColor = System.Drawing.SystemColors.Control
        Me.SIUnitsLbl.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.SIUnitsLbl, "SIUnitsLbl")
        Me.SIUnitsLbl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SIUnitsLbl.Name = "SIUnitsLbl"
        '
        'DaixLbl
        '
        Me.DaixLbl.BackColor = System.Drawing.SystemColors.Control
        Me.DaixLbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.DaixLbl.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.DaixLbl, "DaixLbl")
        Me.DaixLbl.Name = "DaixLbl"
        '
        'StgxLbl
        '
        Me.StgxLbl.BackColor = System.Drawing.Color.White
        Me.StgxLbl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.StgxLbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.StgxLbl.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.StgxLbl, "StgxLbl")
        Me.StgxLbl.Name = "StgxLbl"
        '
        'TfmxLbl
        '
        Me.TfmxLbl.BackColor = System.Drawing.Color.White
        Me.TfmxLbl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TfmxLbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.TfmxLbl.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.TfmxLbl, "TfmxLbl")
        Me.TfmxLbl.Name = "TfmxLbl"
        '
        'McnTypeLbl
        '
        Me.McnTypeLbl.BackColor = System.Drawing.Color.White
        Me.McnTypeLbl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.McnTypeLbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.McnTypeLbl.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.McnTypeLbl, "McnTypeLbl")
        Me.McnTypeLbl.Name = "McnTypeLbl"
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Name = "Label1"
        '
        'MtpxLbl
        '
        resources.ApplyResources(Me.MtpxLbl, "MtpxLbl")
        Me.MtpxLbl.BackColor = System.Drawing.SystemColors.Control
        Me.MtpxLbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.MtpxLbl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MtpxLbl.Name = "MtpxLbl"
        '
        'NbaxLbl
        '
        resources.ApplyResources(Me.NbaxLbl, "NbaxLbl")
        Me.NbaxLbl.BackColor = System.Drawing.SystemColors.Control
        Me.NbaxLbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.NbaxLbl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NbaxLbl.Name = "NbaxLbl"
        '
        'NbpxLbl
        '
        resources.ApplyResources(Me.NbpxLbl, "NbpxLbl")
        Me.NbpxLbl.BackColor = System.Drawing.SystemColors.Control
        Me.NbpxLbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.NbpxLbl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NbpxLbl.Name = "NbpxLbl"
        '
        'PrsxLbl
        '
        resources.ApplyResources(Me.PrsxLbl, "PrsxLbl")
        Me.PrsxLbl.BackColor = System.Drawing.SystemColors.Control
        Me.PrsxLbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.PrsxLbl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PrsxLbl.Name = "PrsxLbl"
        '
        'HitxLbl
        '
        resources.ApplyResources(Me.HitxLbl, "HitxLbl")
        Me.HitxLbl.BackColor = System.Drawing.SystemColors.Control
        Me.HitxLbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.HitxLbl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HitxLbl.Name = "HitxLbl"
        '
        'MwtxLbl
        '
        resources.ApplyResources(Me.MwtxLbl, "MwtxLbl")
        Me.MwtxLbl.BackColor = System.Drawing.SystemColors.Control
        Me.MwtxLbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.MwtxLbl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MwtxLbl.Name = "MwtxLbl"
        '
        'PfmxLbl
        '
        resources.ApplyResources(Me.PfmxLbl, "PfmxLbl")
        Me.PfmxLbl.BackColor = System.Drawing.SystemColors.Control
        Me.PfmxLbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.PfmxLbl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PfmxLbl.Name = "PfmxLbl"
        '
        'TonxLbl
        '
        resources.ApplyResources(Me.TonxLbl, "TonxLbl")
        Me.TonxLbl.BackColor = System.Drawing.SystemColors.Control
        Me.TonxLbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.TonxLbl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TonxLbl.Name = "TonxLbl"
        '
        'StgxCmbLbl
        '
        resources.ApplyResources(Me.StgxCmbLbl, "StgxCmbLbl")
        Me.StgxCmbLbl.BackColor = System.Drawing.SystemColors.Control
        Me.StgxCmbLbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.StgxCmbLbl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.StgxCmbLbl.Name = "StgxCmbLbl"
        '
        'TfmxCmbLbl
        '
        resources.ApplyResources(Me.TfmxCmbLbl, "TfmxCmbLbl")
        Me.TfmxCmbLbl.BackColor = System.Drawing.SystemColors.Control
        Me.TfmxCmbLbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.TfmxCmbLbl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TfmxCmbLbl.Name = "TfmxCmbLbl"
        '
        'NonDataLbl
        '
        Me.NonDataLbl.BackColor = System.Drawing.SystemColors.Control
        Me.NonDataLbl.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.NonDataLbl, "NonDataLbl")
        Me.NonDataLbl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NonDataLbl.Name = "NonDataLbl"
        '
        'MacmtForm
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ControlBox = False
        Me.Controls.Add(Me.BasePicInf)
        Me.Controls.Add(Me.NonDataLbl)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "MacmtForm"
        Me.ShowInTaskbar = False
        Me.BasePicInf.ResumeLayout(False)
        Me.BasePicInf.PerformLayout()
        Me.Table_MPT_TAP.ResumeLayout(False)
        Me.Table_MPT_TAP.PerformLayout()
        Me._Frame4_8.ResumeLayout(False)
        Me.TableUpFrm.ResumeLayout(False)
        Me.TableUpFrm.PerformLayout()
        Me._Frame4_7.ResumeLayout(False)
        Me.PunchingFrm.ResumeLayout(False)
        Me.PunchingFrm.PerformLayout()
        Me.Frame1.ResumeLayout(False)
        Me.Frame1.PerformLayout()
        Me._Frame4_6.ResumeLayout(False)
        Me.EneFrm.ResumeLayout(False)
        Me.EneFrm.PerformLayout()
        Me._Frame4_5.ResumeLayout(False)
        Me.AirBlowFrm.ResumeLayout(False)
        Me.AirBlowFrm.PerformLayout()
        Me._Frame4_4.ResumeLayout(False)
        Me.Frame2.ResumeLayout(False)
        Me.Frame2.PerformLayout()
        Me._Frame4_3.ResumeLayout(False)
        Me._Frame4_2.ResumeLayout(False)
        Me._Frame4_1.ResumeLayout(False)
        Me._Frame4_0.ResumeLayout(False)
        CType(Me.AirxOpt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CatxOpt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CpfxOpt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CrfxOpt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EnexOpt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Frame4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MtpxOpt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PfmxOpt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TableUpOpt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MPTTAPOpt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
#End Region
End Class
