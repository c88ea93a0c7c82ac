<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Main
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.Projects = New System.Windows.Forms.TabControl()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.TabControl2 = New System.Windows.Forms.TabControl()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.missingvaluecmd = New System.Windows.Forms.Button()
        Me.missingvaluelst = New System.Windows.Forms.ListBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.missingvaluetxt = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.regcmd = New System.Windows.Forms.Button()
        Me.classcmd = New System.Windows.Forms.Button()
        Me.winecmd = New System.Windows.Forms.Button()
        Me.digitscmd = New System.Windows.Forms.Button()
        Me.diabetescmd = New System.Windows.Forms.Button()
        Me.breastcmd = New System.Windows.Forms.Button()
        Me.bostoncmd = New System.Windows.Forms.Button()
        Me.iriscmd = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.coltxt = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.pathcmd = New System.Windows.Forms.Button()
        Me.pathtxt = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.kfoldschk = New System.Windows.Forms.CheckBox()
        Me.kfoldsrandomtxt = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TrackBar2 = New System.Windows.Forms.TrackBar()
        Me.kfoldssplittxt = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.kfoldscmd = New System.Windows.Forms.Button()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.shufflechk = New System.Windows.Forms.CheckBox()
        Me.randomstatetxt = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TrackBar1 = New System.Windows.Forms.TrackBar()
        Me.testsizetxt = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.splitcmd = New System.Windows.Forms.Button()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.Button21 = New System.Windows.Forms.Button()
        Me.Button22 = New System.Windows.Forms.Button()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.GroupBox18 = New System.Windows.Forms.GroupBox()
        Me.Button31 = New System.Windows.Forms.Button()
        Me.Button32 = New System.Windows.Forms.Button()
        Me.GroupBox16 = New System.Windows.Forms.GroupBox()
        Me.Button33 = New System.Windows.Forms.Button()
        Me.Button34 = New System.Windows.Forms.Button()
        Me.Button35 = New System.Windows.Forms.Button()
        Me.Button36 = New System.Windows.Forms.Button()
        Me.GroupBox17 = New System.Windows.Forms.GroupBox()
        Me.Button30 = New System.Windows.Forms.Button()
        Me.Button29 = New System.Windows.Forms.Button()
        Me.GroupBox15 = New System.Windows.Forms.GroupBox()
        Me.Button26 = New System.Windows.Forms.Button()
        Me.Button27 = New System.Windows.Forms.Button()
        Me.Button28 = New System.Windows.Forms.Button()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.Button25 = New System.Windows.Forms.Button()
        Me.Button24 = New System.Windows.Forms.Button()
        Me.Button23 = New System.Windows.Forms.Button()
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.GroupBox19 = New System.Windows.Forms.GroupBox()
        Me.Button42 = New System.Windows.Forms.Button()
        Me.Button41 = New System.Windows.Forms.Button()
        Me.Button39 = New System.Windows.Forms.Button()
        Me.Button40 = New System.Windows.Forms.Button()
        Me.Button38 = New System.Windows.Forms.Button()
        Me.Button37 = New System.Windows.Forms.Button()
        Me.TabPage9 = New System.Windows.Forms.TabPage()
        Me.GroupBox23 = New System.Windows.Forms.GroupBox()
        Me.Button61 = New System.Windows.Forms.Button()
        Me.Button62 = New System.Windows.Forms.Button()
        Me.Button63 = New System.Windows.Forms.Button()
        Me.GroupBox22 = New System.Windows.Forms.GroupBox()
        Me.Button58 = New System.Windows.Forms.Button()
        Me.Button59 = New System.Windows.Forms.Button()
        Me.Button60 = New System.Windows.Forms.Button()
        Me.GroupBox21 = New System.Windows.Forms.GroupBox()
        Me.Button55 = New System.Windows.Forms.Button()
        Me.Button56 = New System.Windows.Forms.Button()
        Me.Button57 = New System.Windows.Forms.Button()
        Me.Button52 = New System.Windows.Forms.Button()
        Me.Button53 = New System.Windows.Forms.Button()
        Me.Button54 = New System.Windows.Forms.Button()
        Me.Button49 = New System.Windows.Forms.Button()
        Me.Button50 = New System.Windows.Forms.Button()
        Me.Button51 = New System.Windows.Forms.Button()
        Me.Button46 = New System.Windows.Forms.Button()
        Me.Button47 = New System.Windows.Forms.Button()
        Me.Button48 = New System.Windows.Forms.Button()
        Me.GroupBox20 = New System.Windows.Forms.GroupBox()
        Me.Button45 = New System.Windows.Forms.Button()
        Me.Button44 = New System.Windows.Forms.Button()
        Me.Button43 = New System.Windows.Forms.Button()
        Me.TabPage10 = New System.Windows.Forms.TabPage()
        Me.GroupBox27 = New System.Windows.Forms.GroupBox()
        Me.Button76 = New System.Windows.Forms.Button()
        Me.ytotxt = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.yfromtxt = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.xtotxt = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.xfromtxt = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.GroupBox26 = New System.Windows.Forms.GroupBox()
        Me.Button77 = New System.Windows.Forms.Button()
        Me.Button78 = New System.Windows.Forms.Button()
        Me.Button79 = New System.Windows.Forms.Button()
        Me.Button74 = New System.Windows.Forms.Button()
        Me.Button75 = New System.Windows.Forms.Button()
        Me.Button73 = New System.Windows.Forms.Button()
        Me.Button72 = New System.Windows.Forms.Button()
        Me.Button65 = New System.Windows.Forms.Button()
        Me.GroupBox25 = New System.Windows.Forms.GroupBox()
        Me.addstylecmd = New System.Windows.Forms.Button()
        Me.stylecom = New System.Windows.Forms.ComboBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.GroupBox24 = New System.Windows.Forms.GroupBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.itemstxt = New System.Windows.Forms.TextBox()
        Me.Button70 = New System.Windows.Forms.Button()
        Me.Button71 = New System.Windows.Forms.Button()
        Me.Button68 = New System.Windows.Forms.Button()
        Me.Button69 = New System.Windows.Forms.Button()
        Me.Button66 = New System.Windows.Forms.Button()
        Me.Button67 = New System.Windows.Forms.Button()
        Me.Button64 = New System.Windows.Forms.Button()
        Me.TabPage13 = New System.Windows.Forms.TabPage()
        Me.TabControl3 = New System.Windows.Forms.TabControl()
        Me.TabPage14 = New System.Windows.Forms.TabPage()
        Me.GroupBox32 = New System.Windows.Forms.GroupBox()
        Me.Button100 = New System.Windows.Forms.Button()
        Me.Button101 = New System.Windows.Forms.Button()
        Me.Button96 = New System.Windows.Forms.Button()
        Me.Button97 = New System.Windows.Forms.Button()
        Me.Button98 = New System.Windows.Forms.Button()
        Me.Button99 = New System.Windows.Forms.Button()
        Me.GroupBox31 = New System.Windows.Forms.GroupBox()
        Me.Button94 = New System.Windows.Forms.Button()
        Me.Button95 = New System.Windows.Forms.Button()
        Me.Button93 = New System.Windows.Forms.Button()
        Me.Button92 = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Button84 = New System.Windows.Forms.Button()
        Me.Button85 = New System.Windows.Forms.Button()
        Me.Button86 = New System.Windows.Forms.Button()
        Me.Button87 = New System.Windows.Forms.Button()
        Me.Button88 = New System.Windows.Forms.Button()
        Me.Button89 = New System.Windows.Forms.Button()
        Me.Button90 = New System.Windows.Forms.Button()
        Me.Button91 = New System.Windows.Forms.Button()
        Me.TabPage16 = New System.Windows.Forms.TabPage()
        Me.GDOcmd = New System.Windows.Forms.Button()
        Me.GroupBox34 = New System.Windows.Forms.GroupBox()
        Me.iterationstxt = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.steptxt = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.GroupBox33 = New System.Windows.Forms.GroupBox()
        Me.gdov8 = New System.Windows.Forms.TextBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.gdol8 = New System.Windows.Forms.ComboBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.gdon8 = New System.Windows.Forms.TextBox()
        Me.gdov7 = New System.Windows.Forms.TextBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.gdol7 = New System.Windows.Forms.ComboBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.gdon7 = New System.Windows.Forms.TextBox()
        Me.gdov6 = New System.Windows.Forms.TextBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.gdol6 = New System.Windows.Forms.ComboBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.gdon6 = New System.Windows.Forms.TextBox()
        Me.gdov5 = New System.Windows.Forms.TextBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.gdol5 = New System.Windows.Forms.ComboBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.gdon5 = New System.Windows.Forms.TextBox()
        Me.gdov4 = New System.Windows.Forms.TextBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.gdol4 = New System.Windows.Forms.ComboBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.gdon4 = New System.Windows.Forms.TextBox()
        Me.gdov3 = New System.Windows.Forms.TextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.gdol3 = New System.Windows.Forms.ComboBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.gdon3 = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.gdov2 = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.gdol2 = New System.Windows.Forms.ComboBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.gdon2 = New System.Windows.Forms.TextBox()
        Me.gdov1 = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.gdol1 = New System.Windows.Forms.ComboBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.gdon1 = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.unknowntxt = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.TabPage17 = New System.Windows.Forms.TabPage()
        Me.TabControl4 = New System.Windows.Forms.TabControl()
        Me.TabPage15 = New System.Windows.Forms.TabPage()
        Me.GroupBox36 = New System.Windows.Forms.GroupBox()
        Me.LCStepstxt = New System.Windows.Forms.TextBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.LCEpochstxt = New System.Windows.Forms.TextBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.LCBatchtxt = New System.Windows.Forms.TextBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Button102 = New System.Windows.Forms.Button()
        Me.GroupBox35 = New System.Windows.Forms.GroupBox()
        Me.LCHashtxt = New System.Windows.Forms.TextBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.LCVocabtxt = New System.Windows.Forms.TextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.LCNumerictxt = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.TabPage19 = New System.Windows.Forms.TabPage()
        Me.Button103 = New System.Windows.Forms.Button()
        Me.GroupBox37 = New System.Windows.Forms.GroupBox()
        Me.DNNH6txt = New System.Windows.Forms.TextBox()
        Me.DNNH5txt = New System.Windows.Forms.TextBox()
        Me.DNNH4txt = New System.Windows.Forms.TextBox()
        Me.DNNH3txt = New System.Windows.Forms.TextBox()
        Me.DNNH2txt = New System.Windows.Forms.TextBox()
        Me.DNNStepstxt = New System.Windows.Forms.TextBox()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.DNNH1txt = New System.Windows.Forms.TextBox()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.DNNLRtxt = New System.Windows.Forms.TextBox()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.DNNFtxt = New System.Windows.Forms.TextBox()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.TabPage21 = New System.Windows.Forms.TabPage()
        Me.GroupBox38 = New System.Windows.Forms.GroupBox()
        Me.LRStepstxt = New System.Windows.Forms.TextBox()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.LREpochtxt = New System.Windows.Forms.TextBox()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.LRBatchtxt = New System.Windows.Forms.TextBox()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Button104 = New System.Windows.Forms.Button()
        Me.TabPage22 = New System.Windows.Forms.TabPage()
        Me.GroupBox39 = New System.Windows.Forms.GroupBox()
        Me.DNNRH6txt = New System.Windows.Forms.TextBox()
        Me.DNNRH5txt = New System.Windows.Forms.TextBox()
        Me.DNNRH4txt = New System.Windows.Forms.TextBox()
        Me.DNNRH3txt = New System.Windows.Forms.TextBox()
        Me.DNNRH2txt = New System.Windows.Forms.TextBox()
        Me.DNNRH1txt = New System.Windows.Forms.TextBox()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.DNNRStepstxt = New System.Windows.Forms.TextBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.DNNREpochtxt = New System.Windows.Forms.TextBox()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.DNNRBatchtxt = New System.Windows.Forms.TextBox()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Button105 = New System.Windows.Forms.Button()
        Me.TabPage18 = New System.Windows.Forms.TabPage()
        Me.GroupBox41 = New System.Windows.Forms.GroupBox()
        Me.KRapplycmd = New System.Windows.Forms.Button()
        Me.KRsavechk = New System.Windows.Forms.CheckBox()
        Me.KRepochstxt = New System.Windows.Forms.TextBox()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.KRlosslst = New System.Windows.Forms.ListBox()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.KRoptimizerlst = New System.Windows.Forms.ListBox()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.GroupBox40 = New System.Windows.Forms.GroupBox()
        Me.KRratiotxt = New System.Windows.Forms.TextBox()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.KRdropcmd = New System.Windows.Forms.Button()
        Me.OPTsoft = New System.Windows.Forms.RadioButton()
        Me.OPTlinear = New System.Windows.Forms.RadioButton()
        Me.OPTsigmoid = New System.Windows.Forms.RadioButton()
        Me.OPTtanh = New System.Windows.Forms.RadioButton()
        Me.OPTrelu = New System.Windows.Forms.RadioButton()
        Me.KRneuronstxt = New System.Windows.Forms.TextBox()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.GroupBox58 = New System.Windows.Forms.GroupBox()
        Me.RNNDropOutTxt = New System.Windows.Forms.TextBox()
        Me.RNNDropOutCmd = New System.Windows.Forms.Button()
        Me.GRUCmd = New System.Windows.Forms.Button()
        Me.LSTMCmd = New System.Windows.Forms.Button()
        Me.SimpleRNNCmd = New System.Windows.Forms.Button()
        Me.EmbeddingList = New System.Windows.Forms.ListBox()
        Me.RNNUnitsTxt = New System.Windows.Forms.TextBox()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.EmbeddingCmd = New System.Windows.Forms.Button()
        Me.EmbeddingLengthTXT = New System.Windows.Forms.TextBox()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.EmbeddingOutputTXT = New System.Windows.Forms.TextBox()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.EmbeddingInputTXT = New System.Windows.Forms.TextBox()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.GroupBox57 = New System.Windows.Forms.GroupBox()
        Me.MaxPoolSize2 = New System.Windows.Forms.TextBox()
        Me.MaxPoolSize1 = New System.Windows.Forms.TextBox()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.MaxPoolStride2 = New System.Windows.Forms.TextBox()
        Me.MaxPoolStride1 = New System.Windows.Forms.TextBox()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.MaxPoolCmd = New System.Windows.Forms.Button()
        Me.ConvBatchCmd = New System.Windows.Forms.Button()
        Me.ConvInput3 = New System.Windows.Forms.TextBox()
        Me.ConvInput2 = New System.Windows.Forms.TextBox()
        Me.ConvInput1 = New System.Windows.Forms.TextBox()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.ConvPaddingCheck = New System.Windows.Forms.CheckBox()
        Me.ConvSigmoidOP = New System.Windows.Forms.RadioButton()
        Me.ConvStride2 = New System.Windows.Forms.TextBox()
        Me.ConvStride1 = New System.Windows.Forms.TextBox()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.ConvLinearOP = New System.Windows.Forms.RadioButton()
        Me.ConvTanhOP = New System.Windows.Forms.RadioButton()
        Me.ConvReluOP = New System.Windows.Forms.RadioButton()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.ConvKernelTxt2 = New System.Windows.Forms.TextBox()
        Me.ConvKernelTxt1 = New System.Windows.Forms.TextBox()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.ConvFiltersTxt = New System.Windows.Forms.TextBox()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.ConvCmd = New System.Windows.Forms.Button()
        Me.KRendcmd = New System.Windows.Forms.Button()
        Me.KRdensecmd = New System.Windows.Forms.Button()
        Me.KRflattencmd = New System.Windows.Forms.Button()
        Me.KRstartcmd = New System.Windows.Forms.Button()
        Me.TabPage20 = New System.Windows.Forms.TabPage()
        Me.TabControl5 = New System.Windows.Forms.TabControl()
        Me.TabPage23 = New System.Windows.Forms.TabPage()
        Me.GroupBox43 = New System.Windows.Forms.GroupBox()
        Me.nlpr_readpdfcmd = New System.Windows.Forms.Button()
        Me.nlpr_pdftexttxt = New System.Windows.Forms.TextBox()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.GroupBox42 = New System.Windows.Forms.GroupBox()
        Me.nlp_readcmd = New System.Windows.Forms.Button()
        Me.nlpr_writecmd = New System.Windows.Forms.Button()
        Me.nlpr_append = New System.Windows.Forms.RadioButton()
        Me.nlpr_write = New System.Windows.Forms.RadioButton()
        Me.nlpr_texttxt = New System.Windows.Forms.TextBox()
        Me.nlpr_filetxt = New System.Windows.Forms.TextBox()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.TabPage24 = New System.Windows.Forms.TabPage()
        Me.GroupBox45 = New System.Windows.Forms.GroupBox()
        Me.nlps_inv = New System.Windows.Forms.CheckBox()
        Me.Button115 = New System.Windows.Forms.Button()
        Me.Button112 = New System.Windows.Forms.Button()
        Me.nlps_symbol = New System.Windows.Forms.TextBox()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Button113 = New System.Windows.Forms.Button()
        Me.nlps_notspace = New System.Windows.Forms.TextBox()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Button114 = New System.Windows.Forms.Button()
        Me.nlps_notalpha = New System.Windows.Forms.TextBox()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Button111 = New System.Windows.Forms.Button()
        Me.nlps_notdigit = New System.Windows.Forms.TextBox()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Button110 = New System.Windows.Forms.Button()
        Me.nlps_space = New System.Windows.Forms.TextBox()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Button109 = New System.Windows.Forms.Button()
        Me.nlps_alpha = New System.Windows.Forms.TextBox()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Button106 = New System.Windows.Forms.Button()
        Me.Button107 = New System.Windows.Forms.Button()
        Me.nlps_digit = New System.Windows.Forms.TextBox()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.nlps_pattern = New System.Windows.Forms.TextBox()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.GroupBox44 = New System.Windows.Forms.GroupBox()
        Me.Button108 = New System.Windows.Forms.Button()
        Me.nlps_word = New System.Windows.Forms.TextBox()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.TabPage28 = New System.Windows.Forms.TabPage()
        Me.GroupBox50 = New System.Windows.Forms.GroupBox()
        Me.CheckBox17 = New System.Windows.Forms.CheckBox()
        Me.CheckBox18 = New System.Windows.Forms.CheckBox()
        Me.Button120 = New System.Windows.Forms.Button()
        Me.GroupBox49 = New System.Windows.Forms.GroupBox()
        Me.CheckBox14 = New System.Windows.Forms.CheckBox()
        Me.CheckBox15 = New System.Windows.Forms.CheckBox()
        Me.CheckBox16 = New System.Windows.Forms.CheckBox()
        Me.Button119 = New System.Windows.Forms.Button()
        Me.GroupBox48 = New System.Windows.Forms.GroupBox()
        Me.CheckBox13 = New System.Windows.Forms.CheckBox()
        Me.CheckBox11 = New System.Windows.Forms.CheckBox()
        Me.CheckBox12 = New System.Windows.Forms.CheckBox()
        Me.Button118 = New System.Windows.Forms.Button()
        Me.GroupBox47 = New System.Windows.Forms.GroupBox()
        Me.CheckBox9 = New System.Windows.Forms.CheckBox()
        Me.CheckBox10 = New System.Windows.Forms.CheckBox()
        Me.Button117 = New System.Windows.Forms.Button()
        Me.GroupBox46 = New System.Windows.Forms.GroupBox()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.CheckBox6 = New System.Windows.Forms.CheckBox()
        Me.CheckBox7 = New System.Windows.Forms.CheckBox()
        Me.CheckBox8 = New System.Windows.Forms.CheckBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Button116 = New System.Windows.Forms.Button()
        Me.TabPage29 = New System.Windows.Forms.TabPage()
        Me.GroupBox54 = New System.Windows.Forms.GroupBox()
        Me.Button127 = New System.Windows.Forms.Button()
        Me.Button126 = New System.Windows.Forms.Button()
        Me.Button125 = New System.Windows.Forms.Button()
        Me.GroupBox53 = New System.Windows.Forms.GroupBox()
        Me.Button124 = New System.Windows.Forms.Button()
        Me.GroupBox52 = New System.Windows.Forms.GroupBox()
        Me.Button123 = New System.Windows.Forms.Button()
        Me.GroupBox51 = New System.Windows.Forms.GroupBox()
        Me.Button122 = New System.Windows.Forms.Button()
        Me.Button121 = New System.Windows.Forms.Button()
        Me.TabPage26 = New System.Windows.Forms.TabPage()
        Me.GroupBox56 = New System.Windows.Forms.GroupBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.Button128 = New System.Windows.Forms.Button()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.GroupBox55 = New System.Windows.Forms.GroupBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.Button129 = New System.Windows.Forms.Button()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.TabPage31 = New System.Windows.Forms.TabPage()
        Me.GroupBox66 = New System.Windows.Forms.GroupBox()
        Me.GroupBox59 = New System.Windows.Forms.GroupBox()
        Me.TKGridLBL = New System.Windows.Forms.Label()
        Me.TKGridXTXT = New System.Windows.Forms.TextBox()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.TKPadYTXT = New System.Windows.Forms.TextBox()
        Me.TKPadXTXT = New System.Windows.Forms.TextBox()
        Me.TKGridCMD = New System.Windows.Forms.Button()
        Me.TKGridYTXT = New System.Windows.Forms.TextBox()
        Me.GroupBox67 = New System.Windows.Forms.GroupBox()
        Me.TKImageO = New System.Windows.Forms.RadioButton()
        Me.TKOptionO = New System.Windows.Forms.RadioButton()
        Me.TKCheckO = New System.Windows.Forms.RadioButton()
        Me.TKScrollO = New System.Windows.Forms.RadioButton()
        Me.TKComboO = New System.Windows.Forms.RadioButton()
        Me.TKListO = New System.Windows.Forms.RadioButton()
        Me.TKTexO = New System.Windows.Forms.RadioButton()
        Me.TKLabO = New System.Windows.Forms.RadioButton()
        Me.TKButO = New System.Windows.Forms.RadioButton()
        Me.TKFrameO = New System.Windows.Forms.RadioButton()
        Me.GroupBox65 = New System.Windows.Forms.GroupBox()
        Me.TKWTXT = New System.Windows.Forms.TextBox()
        Me.TKDelCmd = New System.Windows.Forms.Button()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.Label115 = New System.Windows.Forms.Label()
        Me.TKYTXT = New System.Windows.Forms.TextBox()
        Me.TKXTXT = New System.Windows.Forms.TextBox()
        Me.TKAddCmd = New System.Windows.Forms.Button()
        Me.TKNameTXT = New System.Windows.Forms.TextBox()
        Me.Label116 = New System.Windows.Forms.Label()
        Me.TKHTXT = New System.Windows.Forms.TextBox()
        Me.TKShowCmd = New System.Windows.Forms.Button()
        Me.TKFinishCmd = New System.Windows.Forms.Button()
        Me.GroupBox60 = New System.Windows.Forms.GroupBox()
        Me.TKItemsLst = New System.Windows.Forms.ListBox()
        Me.GroupBox61 = New System.Windows.Forms.GroupBox()
        Me.TKFormAdd = New System.Windows.Forms.Button()
        Me.TKFormTitleTxt = New System.Windows.Forms.TextBox()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.TKFormCHK = New System.Windows.Forms.CheckBox()
        Me.TKFormHTXT = New System.Windows.Forms.TextBox()
        Me.TKFormWTXT = New System.Windows.Forms.TextBox()
        Me.TKFormCmd = New System.Windows.Forms.Button()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.detchk = New System.Windows.Forms.CheckBox()
        Me.libtxt = New System.Windows.Forms.TextBox()
        Me.deletecmd = New System.Windows.Forms.Button()
        Me.codetxt = New System.Windows.Forms.TextBox()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.lbl = New System.Windows.Forms.Label()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage11 = New System.Windows.Forms.TabPage()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Itemlst = New System.Windows.Forms.ListBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Sectorlst = New System.Windows.Forms.ListBox()
        Me.TabPage12 = New System.Windows.Forms.TabPage()
        Me.Searchlst = New System.Windows.Forms.ListBox()
        Me.searchcmd = New System.Windows.Forms.Button()
        Me.chk = New System.Windows.Forms.CheckBox()
        Me.stxt = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.pic = New System.Windows.Forms.PictureBox()
        Me.ctxt = New System.Windows.Forms.TextBox()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.GroupBox30 = New System.Windows.Forms.GroupBox()
        Me.ll2 = New System.Windows.Forms.Label()
        Me.ll1 = New System.Windows.Forms.Label()
        Me.ProjLst = New System.Windows.Forms.ListBox()
        Me.Button82 = New System.Windows.Forms.Button()
        Me.projectssearch = New System.Windows.Forms.TextBox()
        Me.GroupBox29 = New System.Windows.Forms.GroupBox()
        Me.pleasewaitcmd = New System.Windows.Forms.Button()
        Me.linestxt = New System.Windows.Forms.Label()
        Me.Button81 = New System.Windows.Forms.Button()
        Me.Button80 = New System.Windows.Forms.Button()
        Me.projectstxt = New System.Windows.Forms.TextBox()
        Me.GroupBox28 = New System.Windows.Forms.GroupBox()
        Me.Nodelbl = New System.Windows.Forms.Label()
        Me.projlbl = New System.Windows.Forms.Label()
        Me.Tree = New System.Windows.Forms.TreeView()
        Me.endcmd = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.Button83 = New System.Windows.Forms.Button()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Projects.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabControl2.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        CType(Me.TrackBar2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox7.SuspendLayout()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox9.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.GroupBox18.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.GroupBox19.SuspendLayout()
        Me.TabPage9.SuspendLayout()
        Me.GroupBox23.SuspendLayout()
        Me.GroupBox22.SuspendLayout()
        Me.GroupBox21.SuspendLayout()
        Me.GroupBox20.SuspendLayout()
        Me.TabPage10.SuspendLayout()
        Me.GroupBox27.SuspendLayout()
        Me.GroupBox26.SuspendLayout()
        Me.GroupBox25.SuspendLayout()
        Me.GroupBox24.SuspendLayout()
        Me.TabPage13.SuspendLayout()
        Me.TabControl3.SuspendLayout()
        Me.TabPage14.SuspendLayout()
        Me.GroupBox32.SuspendLayout()
        Me.GroupBox31.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabPage16.SuspendLayout()
        Me.GroupBox34.SuspendLayout()
        Me.GroupBox33.SuspendLayout()
        Me.TabPage17.SuspendLayout()
        Me.TabControl4.SuspendLayout()
        Me.TabPage15.SuspendLayout()
        Me.GroupBox36.SuspendLayout()
        Me.GroupBox35.SuspendLayout()
        Me.TabPage19.SuspendLayout()
        Me.GroupBox37.SuspendLayout()
        Me.TabPage21.SuspendLayout()
        Me.GroupBox38.SuspendLayout()
        Me.TabPage22.SuspendLayout()
        Me.GroupBox39.SuspendLayout()
        Me.TabPage18.SuspendLayout()
        Me.GroupBox41.SuspendLayout()
        Me.GroupBox40.SuspendLayout()
        Me.GroupBox58.SuspendLayout()
        Me.GroupBox57.SuspendLayout()
        Me.TabPage20.SuspendLayout()
        Me.TabControl5.SuspendLayout()
        Me.TabPage23.SuspendLayout()
        Me.GroupBox43.SuspendLayout()
        Me.GroupBox42.SuspendLayout()
        Me.TabPage24.SuspendLayout()
        Me.GroupBox45.SuspendLayout()
        Me.GroupBox44.SuspendLayout()
        Me.TabPage28.SuspendLayout()
        Me.GroupBox50.SuspendLayout()
        Me.GroupBox49.SuspendLayout()
        Me.GroupBox48.SuspendLayout()
        Me.GroupBox47.SuspendLayout()
        Me.GroupBox46.SuspendLayout()
        Me.TabPage29.SuspendLayout()
        Me.GroupBox54.SuspendLayout()
        Me.GroupBox53.SuspendLayout()
        Me.GroupBox52.SuspendLayout()
        Me.GroupBox51.SuspendLayout()
        Me.TabPage26.SuspendLayout()
        Me.GroupBox56.SuspendLayout()
        Me.GroupBox55.SuspendLayout()
        Me.TabPage31.SuspendLayout()
        Me.GroupBox66.SuspendLayout()
        Me.GroupBox59.SuspendLayout()
        Me.GroupBox67.SuspendLayout()
        Me.GroupBox65.SuspendLayout()
        Me.GroupBox60.SuspendLayout()
        Me.GroupBox61.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage11.SuspendLayout()
        Me.TabPage12.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.pic, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox30.SuspendLayout()
        Me.GroupBox29.SuspendLayout()
        Me.GroupBox28.SuspendLayout()
        Me.SuspendLayout()
        '
        'Projects
        '
        Me.Projects.Controls.Add(Me.TabPage3)
        Me.Projects.Controls.Add(Me.TabPage2)
        Me.Projects.Controls.Add(Me.TabPage1)
        Me.Projects.Location = New System.Drawing.Point(12, 12)
        Me.Projects.Name = "Projects"
        Me.Projects.SelectedIndex = 0
        Me.Projects.Size = New System.Drawing.Size(1174, 622)
        Me.Projects.TabIndex = 2
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage3.Controls.Add(Me.TabControl2)
        Me.TabPage3.Controls.Add(Me.GroupBox4)
        Me.TabPage3.Controls.Add(Me.MenuStrip1)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(1166, 596)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Code Generator"
        '
        'TabControl2
        '
        Me.TabControl2.Controls.Add(Me.TabPage4)
        Me.TabControl2.Controls.Add(Me.TabPage5)
        Me.TabControl2.Controls.Add(Me.TabPage6)
        Me.TabControl2.Controls.Add(Me.TabPage7)
        Me.TabControl2.Controls.Add(Me.TabPage8)
        Me.TabControl2.Controls.Add(Me.TabPage9)
        Me.TabControl2.Controls.Add(Me.TabPage10)
        Me.TabControl2.Controls.Add(Me.TabPage13)
        Me.TabControl2.Controls.Add(Me.TabPage20)
        Me.TabControl2.Controls.Add(Me.TabPage31)
        Me.TabControl2.Location = New System.Drawing.Point(10, 6)
        Me.TabControl2.Multiline = True
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(533, 577)
        Me.TabControl2.TabIndex = 8
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.GroupBox10)
        Me.TabPage4.Controls.Add(Me.GroupBox6)
        Me.TabPage4.Controls.Add(Me.GroupBox5)
        Me.TabPage4.Controls.Add(Me.GroupBox3)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(525, 551)
        Me.TabPage4.TabIndex = 0
        Me.TabPage4.Text = "Load"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.Button11)
        Me.GroupBox10.Controls.Add(Me.Button12)
        Me.GroupBox10.Controls.Add(Me.Button10)
        Me.GroupBox10.Controls.Add(Me.Button9)
        Me.GroupBox10.Location = New System.Drawing.Point(6, 347)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(513, 187)
        Me.GroupBox10.TabIndex = 9
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Feature Selection"
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(286, 113)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(153, 46)
        Me.Button11.TabIndex = 10
        Me.Button11.Text = "Select From Model"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(39, 113)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(153, 46)
        Me.Button12.TabIndex = 9
        Me.Button12.Text = "Select KBest"
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(286, 31)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(153, 46)
        Me.Button10.TabIndex = 8
        Me.Button10.Text = "Generic Univariate"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(39, 31)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(153, 46)
        Me.Button9.TabIndex = 7
        Me.Button9.Text = "Select Percentile"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.missingvaluecmd)
        Me.GroupBox6.Controls.Add(Me.missingvaluelst)
        Me.GroupBox6.Controls.Add(Me.Label5)
        Me.GroupBox6.Controls.Add(Me.missingvaluetxt)
        Me.GroupBox6.Controls.Add(Me.Label4)
        Me.GroupBox6.Location = New System.Drawing.Point(6, 246)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(513, 95)
        Me.GroupBox6.TabIndex = 8
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Data Cleaning"
        '
        'missingvaluecmd
        '
        Me.missingvaluecmd.Location = New System.Drawing.Point(406, 29)
        Me.missingvaluecmd.Name = "missingvaluecmd"
        Me.missingvaluecmd.Size = New System.Drawing.Size(76, 42)
        Me.missingvaluecmd.TabIndex = 13
        Me.missingvaluecmd.Text = "Apply"
        Me.missingvaluecmd.UseVisualStyleBackColor = True
        '
        'missingvaluelst
        '
        Me.missingvaluelst.FormattingEnabled = True
        Me.missingvaluelst.Items.AddRange(New Object() {"mean", "median", "most_frequent", "constant"})
        Me.missingvaluelst.Location = New System.Drawing.Point(268, 27)
        Me.missingvaluelst.Name = "missingvaluelst"
        Me.missingvaluelst.Size = New System.Drawing.Size(83, 56)
        Me.missingvaluelst.TabIndex = 10
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(202, 29)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(65, 13)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Strategy   : "
        '
        'missingvaluetxt
        '
        Me.missingvaluetxt.Location = New System.Drawing.Point(85, 27)
        Me.missingvaluetxt.Name = "missingvaluetxt"
        Me.missingvaluetxt.Size = New System.Drawing.Size(60, 20)
        Me.missingvaluetxt.TabIndex = 8
        Me.missingvaluetxt.Text = "np.nan"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(7, 29)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(80, 13)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Missing Value : "
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.regcmd)
        Me.GroupBox5.Controls.Add(Me.classcmd)
        Me.GroupBox5.Controls.Add(Me.winecmd)
        Me.GroupBox5.Controls.Add(Me.digitscmd)
        Me.GroupBox5.Controls.Add(Me.diabetescmd)
        Me.GroupBox5.Controls.Add(Me.breastcmd)
        Me.GroupBox5.Controls.Add(Me.bostoncmd)
        Me.GroupBox5.Controls.Add(Me.iriscmd)
        Me.GroupBox5.Location = New System.Drawing.Point(6, 110)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(513, 129)
        Me.GroupBox5.TabIndex = 7
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Saved Data"
        '
        'regcmd
        '
        Me.regcmd.Location = New System.Drawing.Point(273, 76)
        Me.regcmd.Name = "regcmd"
        Me.regcmd.Size = New System.Drawing.Size(74, 27)
        Me.regcmd.TabIndex = 13
        Me.regcmd.Text = "Reg."
        Me.regcmd.UseVisualStyleBackColor = True
        '
        'classcmd
        '
        Me.classcmd.Location = New System.Drawing.Point(387, 76)
        Me.classcmd.Name = "classcmd"
        Me.classcmd.Size = New System.Drawing.Size(74, 27)
        Me.classcmd.TabIndex = 12
        Me.classcmd.Text = "Classf."
        Me.classcmd.UseVisualStyleBackColor = True
        '
        'winecmd
        '
        Me.winecmd.Location = New System.Drawing.Point(159, 76)
        Me.winecmd.Name = "winecmd"
        Me.winecmd.Size = New System.Drawing.Size(74, 27)
        Me.winecmd.TabIndex = 11
        Me.winecmd.Text = "Wine"
        Me.winecmd.UseVisualStyleBackColor = True
        '
        'digitscmd
        '
        Me.digitscmd.Location = New System.Drawing.Point(45, 76)
        Me.digitscmd.Name = "digitscmd"
        Me.digitscmd.Size = New System.Drawing.Size(74, 27)
        Me.digitscmd.TabIndex = 10
        Me.digitscmd.Text = "Digits"
        Me.digitscmd.UseVisualStyleBackColor = True
        '
        'diabetescmd
        '
        Me.diabetescmd.Location = New System.Drawing.Point(387, 33)
        Me.diabetescmd.Name = "diabetescmd"
        Me.diabetescmd.Size = New System.Drawing.Size(74, 27)
        Me.diabetescmd.TabIndex = 9
        Me.diabetescmd.Text = "Diabetes"
        Me.diabetescmd.UseVisualStyleBackColor = True
        '
        'breastcmd
        '
        Me.breastcmd.Location = New System.Drawing.Point(273, 33)
        Me.breastcmd.Name = "breastcmd"
        Me.breastcmd.Size = New System.Drawing.Size(74, 27)
        Me.breastcmd.TabIndex = 8
        Me.breastcmd.Text = "Breast"
        Me.breastcmd.UseVisualStyleBackColor = True
        '
        'bostoncmd
        '
        Me.bostoncmd.Location = New System.Drawing.Point(159, 33)
        Me.bostoncmd.Name = "bostoncmd"
        Me.bostoncmd.Size = New System.Drawing.Size(74, 27)
        Me.bostoncmd.TabIndex = 7
        Me.bostoncmd.Text = "Boston"
        Me.bostoncmd.UseVisualStyleBackColor = True
        '
        'iriscmd
        '
        Me.iriscmd.Location = New System.Drawing.Point(45, 33)
        Me.iriscmd.Name = "iriscmd"
        Me.iriscmd.Size = New System.Drawing.Size(74, 27)
        Me.iriscmd.TabIndex = 6
        Me.iriscmd.Text = "Iris"
        Me.iriscmd.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Button1)
        Me.GroupBox3.Controls.Add(Me.coltxt)
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Controls.Add(Me.pathcmd)
        Me.GroupBox3.Controls.Add(Me.pathtxt)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Location = New System.Drawing.Point(6, 10)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(513, 93)
        Me.GroupBox3.TabIndex = 6
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Open Data"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(445, 21)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(49, 20)
        Me.Button1.TabIndex = 8
        Me.Button1.Text = "---"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'coltxt
        '
        Me.coltxt.Location = New System.Drawing.Point(69, 53)
        Me.coltxt.Name = "coltxt"
        Me.coltxt.Size = New System.Drawing.Size(44, 20)
        Me.coltxt.TabIndex = 7
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(7, 56)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(59, 13)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Skip rows :"
        '
        'pathcmd
        '
        Me.pathcmd.Location = New System.Drawing.Point(134, 53)
        Me.pathcmd.Name = "pathcmd"
        Me.pathcmd.Size = New System.Drawing.Size(76, 20)
        Me.pathcmd.TabIndex = 5
        Me.pathcmd.Text = "Open"
        Me.pathcmd.UseVisualStyleBackColor = True
        '
        'pathtxt
        '
        Me.pathtxt.Location = New System.Drawing.Point(69, 21)
        Me.pathtxt.Name = "pathtxt"
        Me.pathtxt.Size = New System.Drawing.Size(370, 20)
        Me.pathtxt.TabIndex = 4
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(7, 25)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(36, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Path: "
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.GroupBox8)
        Me.TabPage5.Controls.Add(Me.GroupBox7)
        Me.TabPage5.Controls.Add(Me.GroupBox9)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(525, 551)
        Me.TabPage5.TabIndex = 1
        Me.TabPage5.Text = "Preparing"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.kfoldschk)
        Me.GroupBox8.Controls.Add(Me.kfoldsrandomtxt)
        Me.GroupBox8.Controls.Add(Me.Label8)
        Me.GroupBox8.Controls.Add(Me.TrackBar2)
        Me.GroupBox8.Controls.Add(Me.kfoldssplittxt)
        Me.GroupBox8.Controls.Add(Me.Label9)
        Me.GroupBox8.Controls.Add(Me.kfoldscmd)
        Me.GroupBox8.Location = New System.Drawing.Point(12, 354)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(493, 88)
        Me.GroupBox8.TabIndex = 20
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "KFolds"
        '
        'kfoldschk
        '
        Me.kfoldschk.AutoSize = True
        Me.kfoldschk.Checked = True
        Me.kfoldschk.CheckState = System.Windows.Forms.CheckState.Checked
        Me.kfoldschk.Location = New System.Drawing.Point(264, 51)
        Me.kfoldschk.Name = "kfoldschk"
        Me.kfoldschk.Size = New System.Drawing.Size(71, 17)
        Me.kfoldschk.TabIndex = 14
        Me.kfoldschk.Text = "Shuffle ? "
        Me.kfoldschk.UseVisualStyleBackColor = True
        '
        'kfoldsrandomtxt
        '
        Me.kfoldsrandomtxt.Location = New System.Drawing.Point(344, 22)
        Me.kfoldsrandomtxt.Name = "kfoldsrandomtxt"
        Me.kfoldsrandomtxt.Size = New System.Drawing.Size(44, 20)
        Me.kfoldsrandomtxt.TabIndex = 13
        Me.kfoldsrandomtxt.Text = "44"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(261, 25)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(81, 13)
        Me.Label8.TabIndex = 12
        Me.Label8.Text = "random state : "
        '
        'TrackBar2
        '
        Me.TrackBar2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TrackBar2.AutoSize = False
        Me.TrackBar2.LargeChange = 1
        Me.TrackBar2.Location = New System.Drawing.Point(73, 25)
        Me.TrackBar2.Maximum = 20
        Me.TrackBar2.Name = "TrackBar2"
        Me.TrackBar2.Size = New System.Drawing.Size(171, 42)
        Me.TrackBar2.SmallChange = 5
        Me.TrackBar2.TabIndex = 11
        Me.TrackBar2.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        Me.TrackBar2.Value = 4
        '
        'kfoldssplittxt
        '
        Me.kfoldssplittxt.Location = New System.Drawing.Point(13, 47)
        Me.kfoldssplittxt.Name = "kfoldssplittxt"
        Me.kfoldssplittxt.Size = New System.Drawing.Size(44, 20)
        Me.kfoldssplittxt.TabIndex = 10
        Me.kfoldssplittxt.Text = "4"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(6, 25)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(47, 13)
        Me.Label9.TabIndex = 9
        Me.Label9.Text = "Split No."
        '
        'kfoldscmd
        '
        Me.kfoldscmd.Location = New System.Drawing.Point(406, 25)
        Me.kfoldscmd.Name = "kfoldscmd"
        Me.kfoldscmd.Size = New System.Drawing.Size(76, 42)
        Me.kfoldscmd.TabIndex = 8
        Me.kfoldscmd.Text = "Split"
        Me.kfoldscmd.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.shufflechk)
        Me.GroupBox7.Controls.Add(Me.randomstatetxt)
        Me.GroupBox7.Controls.Add(Me.Label7)
        Me.GroupBox7.Controls.Add(Me.TrackBar1)
        Me.GroupBox7.Controls.Add(Me.testsizetxt)
        Me.GroupBox7.Controls.Add(Me.Label6)
        Me.GroupBox7.Controls.Add(Me.splitcmd)
        Me.GroupBox7.Location = New System.Drawing.Point(12, 237)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(493, 88)
        Me.GroupBox7.TabIndex = 19
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Train Test Split"
        '
        'shufflechk
        '
        Me.shufflechk.AutoSize = True
        Me.shufflechk.Checked = True
        Me.shufflechk.CheckState = System.Windows.Forms.CheckState.Checked
        Me.shufflechk.Location = New System.Drawing.Point(264, 51)
        Me.shufflechk.Name = "shufflechk"
        Me.shufflechk.Size = New System.Drawing.Size(71, 17)
        Me.shufflechk.TabIndex = 14
        Me.shufflechk.Text = "Shuffle ? "
        Me.shufflechk.UseVisualStyleBackColor = True
        '
        'randomstatetxt
        '
        Me.randomstatetxt.Location = New System.Drawing.Point(344, 22)
        Me.randomstatetxt.Name = "randomstatetxt"
        Me.randomstatetxt.Size = New System.Drawing.Size(44, 20)
        Me.randomstatetxt.TabIndex = 13
        Me.randomstatetxt.Text = "44"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(261, 25)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(81, 13)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "random state : "
        '
        'TrackBar1
        '
        Me.TrackBar1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TrackBar1.AutoSize = False
        Me.TrackBar1.LargeChange = 1
        Me.TrackBar1.Location = New System.Drawing.Point(73, 25)
        Me.TrackBar1.Maximum = 100
        Me.TrackBar1.Name = "TrackBar1"
        Me.TrackBar1.Size = New System.Drawing.Size(171, 42)
        Me.TrackBar1.SmallChange = 5
        Me.TrackBar1.TabIndex = 11
        Me.TrackBar1.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        Me.TrackBar1.Value = 33
        '
        'testsizetxt
        '
        Me.testsizetxt.Location = New System.Drawing.Point(13, 47)
        Me.testsizetxt.Name = "testsizetxt"
        Me.testsizetxt.Size = New System.Drawing.Size(44, 20)
        Me.testsizetxt.TabIndex = 10
        Me.testsizetxt.Text = "0.33"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(6, 25)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(50, 13)
        Me.Label6.TabIndex = 9
        Me.Label6.Text = "Test Size"
        '
        'splitcmd
        '
        Me.splitcmd.Location = New System.Drawing.Point(406, 25)
        Me.splitcmd.Name = "splitcmd"
        Me.splitcmd.Size = New System.Drawing.Size(76, 42)
        Me.splitcmd.TabIndex = 8
        Me.splitcmd.Text = "Split"
        Me.splitcmd.UseVisualStyleBackColor = True
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.Button8)
        Me.GroupBox9.Controls.Add(Me.Button5)
        Me.GroupBox9.Controls.Add(Me.Button6)
        Me.GroupBox9.Controls.Add(Me.Button7)
        Me.GroupBox9.Controls.Add(Me.Button4)
        Me.GroupBox9.Controls.Add(Me.Button3)
        Me.GroupBox9.Controls.Add(Me.Button2)
        Me.GroupBox9.Location = New System.Drawing.Point(12, 21)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(493, 176)
        Me.GroupBox9.TabIndex = 0
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Scaling"
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(23, 122)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(445, 35)
        Me.Button8.TabIndex = 6
        Me.Button8.Text = "Polynomial Features"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(347, 72)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(121, 35)
        Me.Button5.TabIndex = 5
        Me.Button5.Text = "Binarizer"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(185, 72)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(121, 35)
        Me.Button6.TabIndex = 4
        Me.Button6.Text = "Function Transformer"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(23, 72)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(121, 35)
        Me.Button7.TabIndex = 3
        Me.Button7.Text = "Max Abs Scaler"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(347, 23)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(119, 35)
        Me.Button4.TabIndex = 2
        Me.Button4.Text = "Normalizer"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(185, 23)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(121, 35)
        Me.Button3.TabIndex = 1
        Me.Button3.Text = "Min Max Scaler "
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(23, 23)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(121, 35)
        Me.Button2.TabIndex = 0
        Me.Button2.Text = "Standard Scaler  "
        Me.Button2.UseVisualStyleBackColor = True
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.GroupBox13)
        Me.TabPage6.Controls.Add(Me.GroupBox12)
        Me.TabPage6.Controls.Add(Me.GroupBox11)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(525, 551)
        Me.TabPage6.TabIndex = 2
        Me.TabPage6.Text = "Reg."
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.Button21)
        Me.GroupBox13.Controls.Add(Me.Button22)
        Me.GroupBox13.Location = New System.Drawing.Point(14, 212)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(496, 116)
        Me.GroupBox13.TabIndex = 2
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Ensemble"
        '
        'Button21
        '
        Me.Button21.Location = New System.Drawing.Point(295, 38)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(152, 40)
        Me.Button21.TabIndex = 5
        Me.Button21.Text = "Gradient Boosting Regressor"
        Me.Button21.UseVisualStyleBackColor = True
        '
        'Button22
        '
        Me.Button22.Location = New System.Drawing.Point(50, 38)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(152, 40)
        Me.Button22.TabIndex = 4
        Me.Button22.Text = "Random Forest Regressor"
        Me.Button22.UseVisualStyleBackColor = True
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.Button17)
        Me.GroupBox12.Controls.Add(Me.Button18)
        Me.GroupBox12.Controls.Add(Me.Button19)
        Me.GroupBox12.Controls.Add(Me.Button20)
        Me.GroupBox12.Location = New System.Drawing.Point(12, 339)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(496, 186)
        Me.GroupBox12.TabIndex = 1
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "Other Regression"
        '
        'Button17
        '
        Me.Button17.Location = New System.Drawing.Point(295, 109)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(152, 40)
        Me.Button17.TabIndex = 7
        Me.Button17.Text = "KNN"
        Me.Button17.UseVisualStyleBackColor = True
        '
        'Button18
        '
        Me.Button18.Location = New System.Drawing.Point(50, 109)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(152, 40)
        Me.Button18.TabIndex = 6
        Me.Button18.Text = "Neural Network"
        Me.Button18.UseVisualStyleBackColor = True
        '
        'Button19
        '
        Me.Button19.Location = New System.Drawing.Point(295, 38)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(152, 40)
        Me.Button19.TabIndex = 5
        Me.Button19.Text = "Decision Tree"
        Me.Button19.UseVisualStyleBackColor = True
        '
        'Button20
        '
        Me.Button20.Location = New System.Drawing.Point(50, 38)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(152, 40)
        Me.Button20.TabIndex = 4
        Me.Button20.Text = "SVR"
        Me.Button20.UseVisualStyleBackColor = True
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.Button15)
        Me.GroupBox11.Controls.Add(Me.Button16)
        Me.GroupBox11.Controls.Add(Me.Button14)
        Me.GroupBox11.Controls.Add(Me.Button13)
        Me.GroupBox11.Location = New System.Drawing.Point(11, 15)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(496, 186)
        Me.GroupBox11.TabIndex = 0
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Linear Model"
        '
        'Button15
        '
        Me.Button15.Location = New System.Drawing.Point(295, 111)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(152, 40)
        Me.Button15.TabIndex = 3
        Me.Button15.Text = "Ridge"
        Me.Button15.UseVisualStyleBackColor = True
        '
        'Button16
        '
        Me.Button16.Location = New System.Drawing.Point(50, 111)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(152, 40)
        Me.Button16.TabIndex = 2
        Me.Button16.Text = "Lasso"
        Me.Button16.UseVisualStyleBackColor = True
        '
        'Button14
        '
        Me.Button14.Location = New System.Drawing.Point(295, 40)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(152, 40)
        Me.Button14.TabIndex = 1
        Me.Button14.Text = "SGD Regression"
        Me.Button14.UseVisualStyleBackColor = True
        '
        'Button13
        '
        Me.Button13.Location = New System.Drawing.Point(50, 40)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(152, 40)
        Me.Button13.TabIndex = 0
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
    End Sub

    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabControl2 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents missingvaluecmd As System.Windows.Forms.Button
    Friend WithEvents missingvaluelst As System.Windows.Forms.ListBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents missingvaluetxt As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents regcmd As System.Windows.Forms.Button
    Friend WithEvents classcmd As System.Windows.Forms.Button
    Friend WithEvents winecmd As System.Windows.Forms.Button
    Friend WithEvents digitscmd As System.Windows.Forms.Button
    Friend WithEvents diabetescmd As System.Windows.Forms.Button
    Friend WithEvents breastcmd As System.Windows.Forms.Button
    Friend WithEvents bostoncmd As System.Windows.Forms.Button
    Friend WithEvents iriscmd As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents pathcmd As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents kfoldschk As System.Windows.Forms.CheckBox
    Friend WithEvents kfoldsrandomtxt As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TrackBar2 As System.Windows.Forms.TrackBar
    Friend WithEvents kfoldssplittxt As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents kfoldscmd As System.Windows.Forms.Button
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents shufflechk As System.Windows.Forms.CheckBox
    Friend WithEvents randomstatetxt As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TrackBar1 As System.Windows.Forms.TrackBar
    Friend WithEvents testsizetxt As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents splitcmd As System.Windows.Forms.Button
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents Button21 As System.Windows.Forms.Button
    Friend WithEvents Button22 As System.Windows.Forms.Button
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox18 As System.Windows.Forms.GroupBox
    Friend WithEvents Button31 As System.Windows.Forms.Button
    Friend WithEvents Button32 As System.Windows.Forms.Button
    Friend WithEvents GroupBox16 As System.Windows.Forms.GroupBox
    Friend WithEvents Button33 As System.Windows.Forms.Button
    Friend WithEvents Button34 As System.Windows.Forms.Button
    Friend WithEvents Button35 As System.Windows.Forms.Button
    Friend WithEvents Button36 As System.Windows.Forms.Button
    Friend WithEvents GroupBox17 As System.Windows.Forms.GroupBox
    Friend WithEvents Button30 As System.Windows.Forms.Button
    Friend WithEvents Button29 As System.Windows.Forms.Button
    Friend WithEvents GroupBox15 As System.Windows.Forms.GroupBox
    Friend WithEvents Button26 As System.Windows.Forms.Button
    Friend WithEvents Button27 As System.Windows.Forms.Button
    Friend WithEvents Button28 As System.Windows.Forms.Button
    Friend WithEvents GroupBox14 As System.Windows.Forms.GroupBox
    Friend WithEvents Button25 As System.Windows.Forms.Button
    Friend WithEvents Button24 As System.Windows.Forms.Button
    Friend WithEvents Button23 As System.Windows.Forms.Button
    Friend WithEvents TabPage8 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox19 As System.Windows.Forms.GroupBox
    Friend WithEvents Button42 As System.Windows.Forms.Button
    Friend WithEvents Button41 As System.Windows.Forms.Button
    Friend WithEvents Button39 As System.Windows.Forms.Button
    Friend WithEvents Button40 As System.Windows.Forms.Button
    Friend WithEvents Button38 As System.Windows.Forms.Button
    Friend WithEvents Button37 As System.Windows.Forms.Button
    Friend WithEvents TabPage9 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox23 As System.Windows.Forms.GroupBox
    Friend WithEvents Button61 As System.Windows.Forms.Button
    Friend WithEvents Button62 As System.Windows.Forms.Button
    Friend WithEvents Button63 As System.Windows.Forms.Button
    Friend WithEvents GroupBox22 As System.Windows.Forms.GroupBox
    Friend WithEvents Button58 As System.Windows.Forms.Button
    Friend WithEvents Button59 As System.Windows.Forms.Button
    Friend WithEvents Button60 As System.Windows.Forms.Button
    Friend WithEvents GroupBox21 As System.Windows.Forms.GroupBox
    Friend WithEvents Button55 As System.Windows.Forms.Button
    Friend WithEvents Button56 As System.Windows.Forms.Button
    Friend WithEvents Button57 As System.Windows.Forms.Button
    Friend WithEvents Button52 As System.Windows.Forms.Button
    Friend WithEvents Button53 As System.Windows.Forms.Button
    Friend WithEvents Button54 As System.Windows.Forms.Button
    Friend WithEvents Button49 As System.Windows.Forms.Button
    Friend WithEvents Button50 As System.Windows.Forms.Button
    Friend WithEvents Button51 As System.Windows.Forms.Button
    Friend WithEvents Button46 As System.Windows.Forms.Button
    Friend WithEvents Button47 As System.Windows.Forms.Button
    Friend WithEvents Button48 As System.Windows.Forms.Button
    Friend WithEvents GroupBox20 As System.Windows.Forms.GroupBox
    Friend WithEvents Button45 As System.Windows.Forms.Button
    Friend WithEvents Button44 As System.Windows.Forms.Button
    Friend WithEvents Button43 As System.Windows.Forms.Button
    Friend WithEvents TabPage10 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox27 As System.Windows.Forms.GroupBox
    Friend WithEvents Button76 As System.Windows.Forms.Button
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents GroupBox26 As System.Windows.Forms.GroupBox
    Friend WithEvents Button77 As System.Windows.Forms.Button
    Friend WithEvents Button78 As System.Windows.Forms.Button
    Friend WithEvents Button79 As System.Windows.Forms.Button
    Friend WithEvents Button74 As System.Windows.Forms.Button
    Friend WithEvents Button75 As System.Windows.Forms.Button
    Friend WithEvents Button73 As System.Windows.Forms.Button
    Friend WithEvents Button72 As System.Windows.Forms.Button
    Friend WithEvents Button65 As System.Windows.Forms.Button
    Friend WithEvents GroupBox25 As System.Windows.Forms.GroupBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents GroupBox24 As System.Windows.Forms.GroupBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Button70 As System.Windows.Forms.Button
    Friend WithEvents Button71 As System.Windows.Forms.Button
    Friend WithEvents Button68 As System.Windows.Forms.Button
    Friend WithEvents Button69 As System.Windows.Forms.Button
    Friend WithEvents Button66 As System.Windows.Forms.Button
    Friend WithEvents Button67 As System.Windows.Forms.Button
    Friend WithEvents Button64 As System.Windows.Forms.Button
    Friend WithEvents TabPage13 As System.Windows.Forms.TabPage
    Friend WithEvents TabControl3 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage14 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox32 As System.Windows.Forms.GroupBox
    Friend WithEvents Button100 As System.Windows.Forms.Button
    Friend WithEvents Button101 As System.Windows.Forms.Button
    Friend WithEvents Button96 As System.Windows.Forms.Button
    Friend WithEvents Button97 As System.Windows.Forms.Button
    Friend WithEvents Button98 As System.Windows.Forms.Button
    Friend WithEvents Button99 As System.Windows.Forms.Button
    Friend WithEvents GroupBox31 As System.Windows.Forms.GroupBox
    Friend WithEvents Button94 As System.Windows.Forms.Button
    Friend WithEvents Button95 As System.Windows.Forms.Button
    Friend WithEvents Button93 As System.Windows.Forms.Button
    Friend WithEvents Button92 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Button84 As System.Windows.Forms.Button
    Friend WithEvents Button85 As System.Windows.Forms.Button
    Friend WithEvents Button86 As System.Windows.Forms.Button
    Friend WithEvents Button87 As System.Windows.Forms.Button
    Friend WithEvents Button88 As System.Windows.Forms.Button
    Friend WithEvents Button89 As System.Windows.Forms.Button
    Friend WithEvents Button90 As System.Windows.Forms.Button
    Friend WithEvents Button91 As System.Windows.Forms.Button
    Friend WithEvents TabPage16 As System.Windows.Forms.TabPage
    Friend WithEvents GDOcmd As System.Windows.Forms.Button
    Friend WithEvents GroupBox34 As System.Windows.Forms.GroupBox
    Friend WithEvents iterationstxt As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents steptxt As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents GroupBox33 As System.Windows.Forms.GroupBox
    Friend WithEvents gdov8 As System.Windows.Forms.TextBox
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents gdol8 As System.Windows.Forms.ComboBox
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents gdon8 As System.Windows.Forms.TextBox
    Friend WithEvents gdov7 As System.Windows.Forms.TextBox
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents gdol7 As System.Windows.Forms.ComboBox
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents gdon7 As System.Windows.Forms.TextBox
    Friend WithEvents gdov6 As System.Windows.Forms.TextBox
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents gdol6 As System.Windows.Forms.ComboBox
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents gdon6 As System.Windows.Forms.TextBox
    Friend WithEvents gdov5 As System.Windows.Forms.TextBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents gdol5 As System.Windows.Forms.ComboBox
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents gdon5 As System.Windows.Forms.TextBox
    Friend WithEvents gdov4 As System.Windows.Forms.TextBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents gdol4 As System.Windows.Forms.ComboBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents gdon4 As System.Windows.Forms.TextBox
    Friend WithEvents gdov3 As System.Windows.Forms.TextBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents gdol3 As System.Windows.Forms.ComboBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents gdon3 As System.Windows.Forms.TextBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents gdov2 As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents gdol2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents gdon2 As System.Windows.Forms.TextBox
    Friend WithEvents gdov1 As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents gdol1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents gdon1 As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents unknowntxt As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents TabPage17 As System.Windows.Forms.TabPage
    Friend WithEvents TabControl4 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage15 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox36 As System.Windows.Forms.GroupBox
    Friend WithEvents LCStepstxt As System.Windows.Forms.TextBox
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents LCEpochstxt As System.Windows.Forms.TextBox
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents LCBatchtxt As System.Windows.Forms.TextBox
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Button102 As System.Windows.Forms.Button
    Friend WithEvents GroupBox35 As System.Windows.Forms.GroupBox
    Friend WithEvents LCHashtxt As System.Windows.Forms.TextBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents LCVocabtxt As System.Windows.Forms.TextBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents LCNumerictxt As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents TabPage19 As System.Windows.Forms.TabPage
    Friend WithEvents Button103 As System.Windows.Forms.Button
    Friend WithEvents GroupBox37 As System.Windows.Forms.GroupBox
    Friend WithEvents DNNH6txt As System.Windows.Forms.TextBox
    Friend WithEvents DNNH5txt As System.Windows.Forms.TextBox
    Friend WithEvents DNNH4txt As System.Windows.Forms.TextBox
    Friend WithEvents DNNH3txt As System.Windows.Forms.TextBox
    Friend WithEvents DNNH2txt As System.Windows.Forms.TextBox
    Friend WithEvents DNNStepstxt As System.Windows.Forms.TextBox
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents DNNH1txt As System.Windows.Forms.TextBox
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents DNNLRtxt As System.Windows.Forms.TextBox
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents DNNFtxt As System.Windows.Forms.TextBox
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents TabPage21 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox38 As System.Windows.Forms.GroupBox
    Friend WithEvents LRStepstxt As System.Windows.Forms.TextBox
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents LREpochtxt As System.Windows.Forms.TextBox
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents LRBatchtxt As System.Windows.Forms.TextBox
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Button104 As System.Windows.Forms.Button
    Friend WithEvents TabPage22 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox39 As System.Windows.Forms.GroupBox
    Friend WithEvents DNNRH6txt As System.Windows.Forms.TextBox
    Friend WithEvents DNNRH5txt As System.Windows.Forms.TextBox
    Friend WithEvents DNNRH4txt As System.Windows.Forms.TextBox
    Friend WithEvents DNNRH3txt As System.Windows.Forms.TextBox
    Friend WithEvents DNNRH2txt As System.Windows.Forms.TextBox
    Friend WithEvents DNNRH1txt As System.Windows.Forms.TextBox
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents DNNRStepstxt As System.Windows.Forms.TextBox
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents DNNREpochtxt As System.Windows.Forms.TextBox
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents DNNRBatchtxt As System.Windows.Forms.TextBox
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Button105 As System.Windows.Forms.Button
    Friend WithEvents TabPage18 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox41 As System.Windows.Forms.GroupBox
    Friend WithEvents KRapplycmd As System.Windows.Forms.Button
    Friend WithEvents KRsavechk As System.Windows.Forms.CheckBox
    Friend WithEvents KRepochstxt As System.Windows.Forms.TextBox
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents KRlosslst As System.Windows.Forms.ListBox
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents KRoptimizerlst As System.Windows.Forms.ListBox
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents GroupBox40 As System.Windows.Forms.GroupBox
    Friend WithEvents OPTsoft As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox58 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox57 As System.Windows.Forms.GroupBox
    Friend WithEvents KRdensecmd As System.Windows.Forms.Button
    Friend WithEvents KRflattencmd As System.Windows.Forms.Button
    Friend WithEvents KRstartcmd As System.Windows.Forms.Button
    Friend WithEvents TabPage20 As System.Windows.Forms.TabPage
    Friend WithEvents TabControl5 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage23 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox43 As System.Windows.Forms.GroupBox
    Friend WithEvents nlpr_readpdfcmd As System.Windows.Forms.Button
    Friend WithEvents nlpr_pdftexttxt As System.Windows.Forms.TextBox
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents GroupBox42 As System.Windows.Forms.GroupBox
    Friend WithEvents nlp_readcmd As System.Windows.Forms.Button
    Friend WithEvents nlpr_writecmd As System.Windows.Forms.Button
    Friend WithEvents nlpr_append As System.Windows.Forms.RadioButton
    Friend WithEvents nlpr_write As System.Windows.Forms.RadioButton
    Friend WithEvents nlpr_texttxt As System.Windows.Forms.TextBox
    Friend WithEvents nlpr_filetxt As System.Windows.Forms.TextBox
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents TabPage24 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox45 As System.Windows.Forms.GroupBox
    Friend WithEvents Button115 As System.Windows.Forms.Button
    Friend WithEvents Button112 As System.Windows.Forms.Button
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents Button113 As System.Windows.Forms.Button
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents Button114 As System.Windows.Forms.Button
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Button111 As System.Windows.Forms.Button
    Friend WithEvents nlps_notdigit As System.Windows.Forms.TextBox
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Button110 As System.Windows.Forms.Button
    Friend WithEvents nlps_space As System.Windows.Forms.TextBox
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents Button109 As System.Windows.Forms.Button
    Friend WithEvents nlps_alpha As System.Windows.Forms.TextBox
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents Button106 As System.Windows.Forms.Button
    Friend WithEvents Button107 As System.Windows.Forms.Button
    Friend WithEvents nlps_digit As System.Windows.Forms.TextBox
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents GroupBox44 As System.Windows.Forms.GroupBox
    Friend WithEvents Button108 As System.Windows.Forms.Button
    Friend WithEvents nlps_word As System.Windows.Forms.TextBox
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents TabPage28 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox50 As System.Windows.Forms.GroupBox
    Friend WithEvents Button120 As System.Windows.Forms.Button
    Friend WithEvents GroupBox49 As System.Windows.Forms.GroupBox
    Friend WithEvents Button119 As System.Windows.Forms.Button
    Friend WithEvents GroupBox48 As System.Windows.Forms.GroupBox
    Friend WithEvents Button118 As System.Windows.Forms.Button
    Friend WithEvents GroupBox47 As System.Windows.Forms.GroupBox
    Friend WithEvents Button117 As System.Windows.Forms.Button
    Friend WithEvents GroupBox46 As System.Windows.Forms.GroupBox
    Friend WithEvents Button116 As System.Windows.Forms.Button
    Friend WithEvents TabPage29 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox54 As System.Windows.Forms.GroupBox
    Friend WithEvents Button127 As System.Windows.Forms.Button
    Friend WithEvents Button126 As System.Windows.Forms.Button
    Friend WithEvents Button125 As System.Windows.Forms.Button
    Friend WithEvents GroupBox53 As System.Windows.Forms.GroupBox
    Friend WithEvents Button124 As System.Windows.Forms.Button
    Friend WithEvents GroupBox52 As System.Windows.Forms.GroupBox
    Friend WithEvents Button123 As System.Windows.Forms.Button
    Friend WithEvents GroupBox51 As System.Windows.Forms.GroupBox
    Friend WithEvents Button122 As System.Windows.Forms.Button
    Friend WithEvents Button121 As System.Windows.Forms.Button
    Friend WithEvents TabPage26 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox56 As System.Windows.Forms.GroupBox
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents Button128 As System.Windows.Forms.Button
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents GroupBox55 As System.Windows.Forms.GroupBox
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents Button129 As System.Windows.Forms.Button
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents detchk As System.Windows.Forms.CheckBox
    Friend WithEvents deletecmd As System.Windows.Forms.Button
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage11 As System.Windows.Forms.TabPage
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents TabPage12 As System.Windows.Forms.TabPage
    Friend WithEvents searchcmd As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox30 As System.Windows.Forms.GroupBox
    Friend WithEvents Button82 As System.Windows.Forms.Button
    Friend WithEvents GroupBox29 As System.Windows.Forms.GroupBox
    Friend WithEvents Button81 As System.Windows.Forms.Button
    Friend WithEvents Button80 As System.Windows.Forms.Button
    Friend WithEvents GroupBox28 As System.Windows.Forms.GroupBox
    Friend WithEvents endcmd As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Button83 As System.Windows.Forms.Button
End Class
