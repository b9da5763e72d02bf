namespace GardeRa
{
	public partial class Form1 : global::System.Windows.Forms.Form
	{
		[global::System.Diagnostics.DebuggerStepThrough()]
		private void InitializeComponent()
		{
			this.components = new global::System.ComponentModel.Container();
			global::System.ComponentModel.ComponentResourceManager resources = new global::System.ComponentModel.ComponentResourceManager(typeof(Form1));
			this.Label54 = new global::System.Windows.Forms.Label();
			this.Label50 = new global::System.Windows.Forms.Label();
			this.Label51 = new global::System.Windows.Forms.Label();
			this.Label52 = new global::System.Windows.Forms.Label();
			this.Label53 = new global::System.Windows.Forms.Label();
			this.Panel28 = new global::System.Windows.Forms.Panel();
			this.Label46 = new global::System.Windows.Forms.Label();
			this.P54 = new global::System.Windows.Forms.CheckBox();
			this.Panel29 = new global::System.Windows.Forms.Panel();
			this.Label43 = new global::System.Windows.Forms.Label();
			this.Label42 = new global::System.Windows.Forms.Label();
			this.Label40 = new global::System.Windows.Forms.Label();
			this.Label33 = new global::System.Windows.Forms.Label();
			this.Label30 = new global::System.Windows.Forms.Label();
			this.Label31 = new global::System.Windows.Forms.Label();
			this.Label27 = new global::System.Windows.Forms.Label();
			this.Label28 = new global::System.Windows.Forms.Label();
			this.Label18 = new global::System.Windows.Forms.Label();
			this.Label20 = new global::System.Windows.Forms.Label();
			this.Label16 = new global::System.Windows.Forms.Label();
			this.Label8 = new global::System.Windows.Forms.Label();
			this.Panel26 = new global::System.Windows.Forms.Panel();
			this.P29 = new global::System.Windows.Forms.CheckBox();
			this.Label14 = new global::System.Windows.Forms.Label();
			this.Label83 = new global::System.Windows.Forms.Label();
			this.P27 = new global::System.Windows.Forms.CheckBox();
			this.Label88 = new global::System.Windows.Forms.Label();
			this.P30 = new global::System.Windows.Forms.CheckBox();
			this.Panel27 = new global::System.Windows.Forms.Panel();
			this.Label34 = new global::System.Windows.Forms.Label();
			this.P26 = new global::System.Windows.Forms.CheckBox();
			this.Label106 = new global::System.Windows.Forms.Label();
			this.P23 = new global::System.Windows.Forms.CheckBox();
			this.Label107 = new global::System.Windows.Forms.Label();
			this.P25 = new global::System.Windows.Forms.CheckBox();
			this.Panel18 = new global::System.Windows.Forms.Panel();
			this.Label2 = new global::System.Windows.Forms.Label();
			this.P1 = new global::System.Windows.Forms.CheckBox();
			this.Label4 = new global::System.Windows.Forms.Label();
			this.P2 = new global::System.Windows.Forms.CheckBox();
			this.Label6 = new global::System.Windows.Forms.Label();
			this.P0 = new global::System.Windows.Forms.CheckBox();
			this.Panel15 = new global::System.Windows.Forms.Panel();
			this.Label38 = new global::System.Windows.Forms.Label();
			this.P21 = new global::System.Windows.Forms.CheckBox();
			this.Label39 = new global::System.Windows.Forms.Label();
			this.P22 = new global::System.Windows.Forms.CheckBox();
			this.Panel14 = new global::System.Windows.Forms.Panel();
			this.Label35 = new global::System.Windows.Forms.Label();
			this.P19 = new global::System.Windows.Forms.CheckBox();
			this.Label36 = new global::System.Windows.Forms.Label();
			this.P20 = new global::System.Windows.Forms.CheckBox();
			this.Panel16 = new global::System.Windows.Forms.Panel();
			this.Label41 = new global::System.Windows.Forms.Label();
			this.P56 = new global::System.Windows.Forms.CheckBox();
			this.Panel13 = new global::System.Windows.Forms.Panel();
			this.Label32 = new global::System.Windows.Forms.Label();
			this.P63 = new global::System.Windows.Forms.CheckBox();
			this.Panel3 = new global::System.Windows.Forms.Panel();
			this.Label3 = new global::System.Windows.Forms.Label();
			this.P17 = new global::System.Windows.Forms.CheckBox();
			this.P18 = new global::System.Windows.Forms.CheckBox();
			this.Label1 = new global::System.Windows.Forms.Label();
			this.Panel17 = new global::System.Windows.Forms.Panel();
			this.Label44 = new global::System.Windows.Forms.Label();
			this.P55 = new global::System.Windows.Forms.CheckBox();
			this.Panel12 = new global::System.Windows.Forms.Panel();
			this.Label29 = new global::System.Windows.Forms.Label();
			this.P64 = new global::System.Windows.Forms.CheckBox();
			this.Panel11 = new global::System.Windows.Forms.Panel();
			this.Label57 = new global::System.Windows.Forms.Label();
			this.P52 = new global::System.Windows.Forms.CheckBox();
			this.Label26 = new global::System.Windows.Forms.Label();
			this.P16 = new global::System.Windows.Forms.CheckBox();
			this.Panel7 = new global::System.Windows.Forms.Panel();
			this.Label13 = new global::System.Windows.Forms.Label();
			this.P7 = new global::System.Windows.Forms.CheckBox();
			this.P8 = new global::System.Windows.Forms.CheckBox();
			this.Label15 = new global::System.Windows.Forms.Label();
			this.Panel5 = new global::System.Windows.Forms.Panel();
			this.Label7 = new global::System.Windows.Forms.Label();
			this.P11 = new global::System.Windows.Forms.CheckBox();
			this.P12 = new global::System.Windows.Forms.CheckBox();
			this.Label9 = new global::System.Windows.Forms.Label();
			this.Panel8 = new global::System.Windows.Forms.Panel();
			this.Label17 = new global::System.Windows.Forms.Label();
			this.P3 = new global::System.Windows.Forms.CheckBox();
			this.Panel4 = new global::System.Windows.Forms.Panel();
			this.Label5 = new global::System.Windows.Forms.Label();
			this.P16A = new global::System.Windows.Forms.CheckBox();
			this.Panel9 = new global::System.Windows.Forms.Panel();
			this.Label19 = new global::System.Windows.Forms.Label();
			this.P9 = new global::System.Windows.Forms.CheckBox();
			this.P10 = new global::System.Windows.Forms.CheckBox();
			this.Label21 = new global::System.Windows.Forms.Label();
			this.Panel6 = new global::System.Windows.Forms.Panel();
			this.Label10 = new global::System.Windows.Forms.Label();
			this.P14 = new global::System.Windows.Forms.CheckBox();
			this.Label11 = new global::System.Windows.Forms.Label();
			this.P15 = new global::System.Windows.Forms.CheckBox();
			this.Label12 = new global::System.Windows.Forms.Label();
			this.P13 = new global::System.Windows.Forms.CheckBox();
			this.Panel10 = new global::System.Windows.Forms.Panel();
			this.Label22 = new global::System.Windows.Forms.Label();
			this.P5 = new global::System.Windows.Forms.CheckBox();
			this.Label23 = new global::System.Windows.Forms.Label();
			this.P6 = new global::System.Windows.Forms.CheckBox();
			this.Label24 = new global::System.Windows.Forms.Label();
			this.P4 = new global::System.Windows.Forms.CheckBox();
			this.Label177 = new global::System.Windows.Forms.Label();
			this.BRswCycIC = new global::System.Windows.Forms.Label();
			this.BLswCycIC = new global::System.Windows.Forms.Label();
			this.BRswLIC = new global::System.Windows.Forms.Label();
			this.BLswLIC = new global::System.Windows.Forms.Label();
			this.BLJoyIC = new global::System.Windows.Forms.Label();
			this.BRJoyIC = new global::System.Windows.Forms.Label();
			this.Label234 = new global::System.Windows.Forms.Label();
			this.Label249 = new global::System.Windows.Forms.Label();
			this.Label251 = new global::System.Windows.Forms.Label();
			this.Label254 = new global::System.Windows.Forms.Label();
			this.Label260 = new global::System.Windows.Forms.Label();
			this.Label262 = new global::System.Windows.Forms.Label();
			this.Reset = new global::System.Windows.Forms.Button();
			this.ESD = new global::System.Windows.Forms.CheckBox();
			this.TestLamp = new global::System.Windows.Forms.Button();
			this.BRswIC = new global::System.Windows.Forms.Label();
			this.BCswIC = new global::System.Windows.Forms.Label();
			this.BLswIC = new global::System.Windows.Forms.Label();
			this.BRswSIC = new global::System.Windows.Forms.Label();
			this.BLswSIC = new global::System.Windows.Forms.Label();
			this.Label25 = new global::System.Windows.Forms.Label();
			this.BRswSB12 = new global::System.Windows.Forms.Label();
			this.BCswSB12 = new global::System.Windows.Forms.Label();
			this.BLswSB12 = new global::System.Windows.Forms.Label();
			this.BWswSB12 = new global::System.Windows.Forms.Label();
			this.BUJoySB12 = new global::System.Windows.Forms.Label();
			this.BLJoySB12 = new global::System.Windows.Forms.Label();
			this.BDJoySB12 = new global::System.Windows.Forms.Label();
			this.Label63 = new global::System.Windows.Forms.Label();
			this.SB12_home = new global::System.Windows.Forms.Button();
			this.BRJoySB12 = new global::System.Windows.Forms.Label();
			this.BLJoyLC = new global::System.Windows.Forms.Label();
			this.BRJoyLC = new global::System.Windows.Forms.Label();
			this.Label97 = new global::System.Windows.Forms.Label();
			this.Button7 = new global::System.Windows.Forms.Button();
			this.Label98 = new global::System.Windows.Forms.Label();
			this.Button8 = new global::System.Windows.Forms.Button();
			this.Label100 = new global::System.Windows.Forms.Label();
			this.Button10 = new global::System.Windows.Forms.Button();
			this.Label99 = new global::System.Windows.Forms.Label();
			this.Button9 = new global::System.Windows.Forms.Button();
			this.Label104 = new global::System.Windows.Forms.Label();
			this.Button14 = new global::System.Windows.Forms.Button();
			this.Label103 = new global::System.Windows.Forms.Label();
			this.Button13 = new global::System.Windows.Forms.Button();
			this.Label102 = new global::System.Windows.Forms.Label();
			this.Button12 = new global::System.Windows.Forms.Button();
			this.Label101 = new global::System.Windows.Forms.Label();
			this.Button11 = new global::System.Windows.Forms.Button();
			this.Label105 = new global::System.Windows.Forms.Label();
			this.Button15 = new global::System.Windows.Forms.Button();
			this.BRswLC = new global::System.Windows.Forms.Label();
			this.BLswLC = new global::System.Windows.Forms.Label();
			this.BCswLC = new global::System.Windows.Forms.Label();
			this.Label122 = new global::System.Windows.Forms.Label();
			this.SB12_start = new global::System.Windows.Forms.Button();
			this.SB12_stop = new global::System.Windows.Forms.Button();
			this.BRswCycSB12 = new global::System.Windows.Forms.Label();
			this.BLswCycSB12 = new global::System.Windows.Forms.Label();
			this.Label131 = new global::System.Windows.Forms.Label();
			this.Label130 = new global::System.Windows.Forms.Label();
			this.Label85 = new global::System.Windows.Forms.Label();
			this.Label82 = new global::System.Windows.Forms.Label();
			this.Panel1 = new global::System.Windows.Forms.Panel();
			this.Label56 = new global::System.Windows.Forms.Label();
			this.Label55 = new global::System.Windows.Forms.Label();
			this.Panel25 = new global::System.Windows.Forms.Panel();
			this.Panel24 = new global::System.Windows.Forms.Panel();
			this.LampFaultOn = new global::System.Windows.Forms.PictureBox();
			this.LampHeatingOn = new global::System.Windows.Forms.PictureBox();
			this.LampFaultOff = new global::System.Windows.Forms.PictureBox();
			this.LampHeatingOff = new global::System.Windows.Forms.PictureBox();
			this.Panel23 = new global::System.Windows.Forms.Panel();
			this.swSIC_C = new global::System.Windows.Forms.PictureBox();
			this.BCswSIC = new global::System.Windows.Forms.Label();
			this.swCycIC_L = new global::System.Windows.Forms.PictureBox();
			this.swCycIC_R = new global::System.Windows.Forms.PictureBox();
			this.swLIC_L = new global::System.Windows.Forms.PictureBox();
			this.swLIC_R = new global::System.Windows.Forms.PictureBox();
			this.JoyIC_R = new global::System.Windows.Forms.PictureBox();
			this.JoyIC_L = new global::System.Windows.Forms.PictureBox();
			this.JoyIC_C = new global::System.Windows.Forms.PictureBox();
			this.swSIC_R = new global::System.Windows.Forms.PictureBox();
			this.swSIC_L = new global::System.Windows.Forms.PictureBox();
			this.swIC_L = new global::System.Windows.Forms.PictureBox();
			this.swIC_C = new global::System.Windows.Forms.PictureBox();
			this.swIC_R = new global::System.Windows.Forms.PictureBox();
			this.Panel22 = new global::System.Windows.Forms.Panel();
			this.swCycLC_R = new global::System.Windows.Forms.PictureBox();
			this.swCycLC_L = new global::System.Windows.Forms.PictureBox();
			this.swLC_C = new global::System.Windows.Forms.PictureBox();
			this.BLswCycLC = new global::System.Windows.Forms.Label();
			this.BRswCycLC = new global::System.Windows.Forms.Label();
			this.JoyLC_R = new global::System.Windows.Forms.PictureBox();
			this.JoyLC_L = new global::System.Windows.Forms.PictureBox();
			this.JoyLC_C = new global::System.Windows.Forms.PictureBox();
			this.swLC_R = new global::System.Windows.Forms.PictureBox();
			this.swLC_L = new global::System.Windows.Forms.PictureBox();
			this.Panel21 = new global::System.Windows.Forms.Panel();
			this.Label70 = new global::System.Windows.Forms.Label();
			this.BRswPS12 = new global::System.Windows.Forms.Label();
			this.BCswPS12 = new global::System.Windows.Forms.Label();
			this.BLswPS12 = new global::System.Windows.Forms.Label();
			this.swPS12_W = new global::System.Windows.Forms.PictureBox();
			this.BWswPS12 = new global::System.Windows.Forms.Label();
			this.swPS12_L = new global::System.Windows.Forms.PictureBox();
			this.swCycPS12_R = new global::System.Windows.Forms.PictureBox();
			this.swPS12_C = new global::System.Windows.Forms.PictureBox();
			this.swCycPS12_L = new global::System.Windows.Forms.PictureBox();
			this.swPS12_R = new global::System.Windows.Forms.PictureBox();
			this.BLswCycPS12 = new global::System.Windows.Forms.Label();
			this.BUJoyPS12 = new global::System.Windows.Forms.Label();
			this.BRswCycPS12 = new global::System.Windows.Forms.Label();
			this.BLJoyPS12 = new global::System.Windows.Forms.Label();
			this.PS12_stop = new global::System.Windows.Forms.Button();
			this.BDJoyPS12 = new global::System.Windows.Forms.Label();
			this.PS12_start = new global::System.Windows.Forms.Button();
			this.JoyPS12_U = new global::System.Windows.Forms.PictureBox();
			this.Label109 = new global::System.Windows.Forms.Label();
			this.JoyPS12_R = new global::System.Windows.Forms.PictureBox();
			this.JoyPS12_D = new global::System.Windows.Forms.PictureBox();
			this.JoyPS12_L = new global::System.Windows.Forms.PictureBox();
			this.JoyPS12_C = new global::System.Windows.Forms.PictureBox();
			this.Label117 = new global::System.Windows.Forms.Label();
			this.PS12_home = new global::System.Windows.Forms.Button();
			this.BRJoyPS12 = new global::System.Windows.Forms.Label();
			this.Panel20 = new global::System.Windows.Forms.Panel();
			this.Label49 = new global::System.Windows.Forms.Label();
			this.BRswSB34 = new global::System.Windows.Forms.Label();
			this.BCswSB34 = new global::System.Windows.Forms.Label();
			this.BLswSB34 = new global::System.Windows.Forms.Label();
			this.swSB34_W = new global::System.Windows.Forms.PictureBox();
			this.BWswSB34 = new global::System.Windows.Forms.Label();
			this.swSB34_L = new global::System.Windows.Forms.PictureBox();
			this.swCycSB34_R = new global::System.Windows.Forms.PictureBox();
			this.swSB34_C = new global::System.Windows.Forms.PictureBox();
			this.swCycSB34_L = new global::System.Windows.Forms.PictureBox();
			this.swSB34_R = new global::System.Windows.Forms.PictureBox();
			this.BLswCycSB34 = new global::System.Windows.Forms.Label();
			this.BUJoySB34 = new global::System.Windows.Forms.Label();
			this.BRswCycSB34 = new global::System.Windows.Forms.Label();
			this.BLJoySB34 = new global::System.Windows.Forms.Label();
			this.SB34_stop = new global::System.Windows.Forms.Button();
			this.BDJoySB34 = new global::System.Windows.Forms.Label();
			this.SB34_start = new global::System.Windows.Forms.Button();
			this.JoySB34_U = new global::System.Windows.Forms.PictureBox();
			this.Label67 = new global::System.Windows.Forms.Label();
			this.JoySB34_R = new global::System.Windows.Forms.PictureBox();
			this.JoySB34_D = new global::System.Windows.Forms.PictureBox();
			this.JoySB34_L = new global::System.Windows.Forms.PictureBox();
			this.JoySB34_C = new global::System.Windows.Forms.PictureBox();
			this.Label68 = new global::System.Windows.Forms.Label();
			this.SB34_home = new global::System.Windows.Forms.Button();
			this.BRJoySB34 = new global::System.Windows.Forms.Label();
			this.Panel19 = new global::System.Windows.Forms.Panel();
			this.Label48 = new global::System.Windows.Forms.Label();
			this.swSB12_W = new global::System.Windows.Forms.PictureBox();
			this.swSB12_L = new global::System.Windows.Forms.PictureBox();
			this.swCycSB12_R = new global::System.Windows.Forms.PictureBox();
			this.swSB12_C = new global::System.Windows.Forms.PictureBox();
			this.swCycSB12_L = new global::System.Windows.Forms.PictureBox();
			this.swSB12_R = new global::System.Windows.Forms.PictureBox();
			this.JoySB12_U = new global::System.Windows.Forms.PictureBox();
			this.JoySB12_R = new global::System.Windows.Forms.PictureBox();
			this.JoySB12_D = new global::System.Windows.Forms.PictureBox();
			this.JoySB12_L = new global::System.Windows.Forms.PictureBox();
			this.JoySB12_C = new global::System.Windows.Forms.PictureBox();
			this.Timer1 = new global::System.Windows.Forms.Timer(this.components);
			this.P53 = new global::System.Windows.Forms.CheckBox();
			this.Label58 = new global::System.Windows.Forms.Label();
			this.Label59 = new global::System.Windows.Forms.Label();
			this.Label60 = new global::System.Windows.Forms.Label();
			this.Label37 = new global::System.Windows.Forms.Label();
			this.Label45 = new global::System.Windows.Forms.Label();
			this.Panel28.SuspendLayout();
			this.Panel29.SuspendLayout();
			this.Panel26.SuspendLayout();
			this.Panel27.SuspendLayout();
			this.Panel18.SuspendLayout();
			this.Panel15.SuspendLayout();
			this.Panel14.SuspendLayout();
			this.Panel16.SuspendLayout();
			this.Panel13.SuspendLayout();
			this.Panel3.SuspendLayout();
			this.Panel17.SuspendLayout();
			this.Panel12.SuspendLayout();
			this.Panel11.SuspendLayout();
			this.Panel7.SuspendLayout();
			this.Panel5.SuspendLayout();
			this.Panel8.SuspendLayout();
			this.Panel4.SuspendLayout();
			this.Panel9.SuspendLayout();
			this.Panel6.SuspendLayout();
			this.Panel10.SuspendLayout();
			this.Panel1.SuspendLayout();
			this.Panel25.SuspendLayout();
			this.Panel24.SuspendLayout();
			((global::System.ComponentModel.ISupportInitialize)(this.LampFaultOn)).BeginInit();
			((global::System.ComponentModel.ISupportInitialize)(this.LampHeatingOn)).BeginInit();
			((global::System.ComponentModel.ISupportInitialize)(this.LampFaultOff)).BeginInit();
			((global::System.ComponentModel.ISupportInitialize)(this.LampHeatingOff)).BeginInit();
			this.Panel23.SuspendLayout();
			((global::System.ComponentModel.ISupportInitialize)(this.swSIC_C)).BeginInit();
			((global::System.ComponentModel.ISupportInitialize)(this.swCycIC_L)).BeginInit();
			((global::System.ComponentModel.ISupportInitialize)(this.swCycIC_R)).BeginInit();
			((global::System.ComponentModel.ISupportInitialize)(this.swLIC_L)).BeginInit();
			((global::System.ComponentModel.ISupportInitialize)(this.swLIC_R)).BeginInit();
			((global::System.ComponentModel.ISupportInitialize)(this.JoyIC_R)).BeginInit();
			((global::System.ComponentModel.ISupportInitialize)(this.JoyIC_L)).BeginInit();
			((global::System.ComponentModel.ISupportInitialize)(this.JoyIC_C)).BeginInit();
			((global::System.ComponentModel.ISupportInitialize)(this.swSIC_R)).BeginInit();
			((global::System.ComponentModel.ISupportInitialize)(this.swSIC_L)).BeginInit();
			((global::System.ComponentModel.ISupportInitialize)(this.swIC_L)).BeginInit();
			((global::System.ComponentModel.ISupportInitialize)(this.swIC_C)).BeginInit();
			((global::System.ComponentModel.ISupportInitialize)(this.swIC_R)).BeginInit();
			this.Panel22.SuspendLayout();
			((global::System.ComponentModel.ISupportInitialize)(this.swCycLC_R)).BeginInit();
			((global::System.ComponentModel.ISupportInitialize)(this.swCycLC_L)).BeginInit();
			((global::System.ComponentModel.ISupportInitialize)(this.swLC_C)).BeginInit();
			((global::System.ComponentModel.ISupportInitialize)(this.JoyLC_R)).BeginInit();
			((global::System.ComponentModel.ISupportInitialize)(this.JoyLC_L)).BeginInit();
			((global::System.ComponentModel.ISupportInitialize)(this.JoyLC_C)).BeginInit();
			((global::System.ComponentModel.ISupportInitialize)(this.swLC_R)).BeginInit();
			((global::System.ComponentModel.ISupportInitialize)(this.swLC_L)).BeginInit();
			this.Panel21.SuspendLayout();
			((global::System.ComponentModel.ISupportInitialize)(this.swPS12_W)).BeginInit();
			((global::System.ComponentModel.ISupportInitialize)(this.swPS12_L)).BeginInit();
			((global::System.ComponentModel.ISupportInitialize)(this.swCycPS12_R)).BeginInit();
			((global::System.ComponentModel.ISupportInitialize)(this.swPS12_C)).BeginInit();
			((global::System.ComponentModel.ISupportInitialize)(this.swCycPS12_L)).BeginInit();
			((global::System.ComponentModel.ISupportInitialize)(this.swPS12_R)).BeginInit();
			((global::System.ComponentModel.ISupportInitialize)(this.JoyPS12_U)).BeginInit();
			((global::System.ComponentModel.ISupportInitialize)(this.JoyPS12_R)).BeginInit();
			((global::System.ComponentModel.ISupportInitialize)(this.JoyPS12_D)).BeginInit();
			((global::System.ComponentModel.ISupportInitialize)(this.JoyPS12_L)).BeginInit();
			((global::System.ComponentModel.ISupportInitialize)(this.JoyPS12_C)).BeginInit();
			this.Panel20.SuspendLayout();
			((global::System.ComponentModel.ISupportInitialize)(this.swSB34_W)).BeginInit();
			((global::System.ComponentModel.ISupportInitialize)(this.swSB34_L)).BeginInit();
			((global::System.ComponentModel.ISupportInitialize)(this.swCycSB34_R)).BeginInit();
			((global::System.ComponentModel.ISupportInitialize)(this.swSB34_C)).BeginInit();
			((global::System.ComponentModel.ISupportInitialize)(this.swCycSB34_L)).BeginInit();
			((global::System.ComponentModel.ISupportInitialize)(this.swSB34_R)).BeginInit();
			((global::System.ComponentModel.ISupportInitialize)(this.JoySB34_U)).BeginInit();
			((global::System.ComponentModel.ISupportInitialize)(this.JoySB34_R)).BeginInit();
			((global::System.ComponentModel.ISupportInitialize)(this.JoySB34_D)).BeginInit();
			((global::System.ComponentModel.ISupportInitialize)(this.JoySB34_L)).BeginInit();
			((global::System.ComponentModel.ISupportInitialize)(this.JoySB34_C)).BeginInit();
			this.Panel19.SuspendLayout();
			((global::System.ComponentModel.ISupportInitialize)(this.swSB12_W)).BeginInit();
			((global::System.ComponentModel.ISupportInitialize)(this.swSB12_L)).BeginInit();
			((global::System.ComponentModel.ISupportInitialize)(this.swCycSB12_R)).BeginInit();
			((global::System.ComponentModel.ISupportInitialize)(this.swSB12_C)).BeginInit();
			((global::System.ComponentModel.ISupportInitialize)(this.swCycSB12_L)).BeginInit();
			((global::System.ComponentModel.ISupportInitialize)(this.swSB12_R)).BeginInit();
			((global::System.ComponentModel.ISupportInitialize)(this.JoySB12_U)).BeginInit();
			((global::System.ComponentModel.ISupportInitialize)(this.JoySB12_R)).BeginInit();
			((global::System.ComponentModel.ISupportInitialize)(this.JoySB12_D)).BeginInit();
			((global::System.ComponentModel.ISupportInitialize)(this.JoySB12_L)).BeginInit();
			((global::System.ComponentModel.ISupportInitialize)(this.JoySB12_C)).BeginInit();
			this.SuspendLayout();
			// 
			// Label54
			// 
			this.Label54.AutoSize = true;
			this.Label54.Location = new global::System.Drawing.Point(226, 263);
			this.Label54.Name = "Label54";
			this.Label54.Size = new global::System.Drawing.Size(41, 13);
			this.Label54.TabIndex = 589;
			this.Label54.Text = "1A : 52";
			// 
			// Label50
			// 
			this.Label50.AutoSize = true;
			this.Label50.Location = new global::System.Drawing.Point(379, 334);
			this.Label50.Name = "Label50";
			this.Label50.Size = new global::System.Drawing.Size(19, 13);
			this.Label50.TabIndex = 588;
			this.Label50.Text = "2F";
			// 
			// Label51
			// 
			this.Label51.AutoSize = true;
			this.Label51.Location = new global::System.Drawing.Point(379, 432);
			this.Label51.Name = "Label51";
			this.Label51.Size = new global::System.Drawing.Size(71, 13);
			this.Label51.TabIndex = 587;
			this.Label51.Text = "2C : 21-22-23";
			// 
			// Label52
			// 
			this.Label52.AutoSize = true;
			this.Label52.Location = new global::System.Drawing.Point(379, 399);
			this.Label52.Name = "Label52";
			this.Label52.Size = new global::System.Drawing.Size(21, 13);
			this.Label52.TabIndex = 586;
			this.Label52.Text = "2D";
			// 
			// Label53
			// 
			this.Label53.AutoSize = true;
			this.Label53.Location = new global::System.Drawing.Point(379, 368);
			this.Label53.Name = "Label53";
			this.Label53.Size = new global::System.Drawing.Size(20, 13);
			this.Label53.TabIndex = 585;
			this.Label53.Text = "2E";
			// 
			// Panel28
			// 
			this.Panel28.BackColor = global::System.Drawing.Color.Silver;
			this.Panel28.Controls.Add(this.Label46);
			this.Panel28.Controls.Add(this.P54);
			this.Panel28.Location = new global::System.Drawing.Point(342, 348);
			this.Panel28.Name = "Panel28";
			this.Panel28.Size = new global::System.Drawing.Size(145, 18);
			this.Panel28.TabIndex = 583;
			// 
			// Label46
			// 
			this.Label46.AutoSize = true;
			this.Label46.Location = new global::System.Drawing.Point(101, 2);
			this.Label46.Name = "Label46";
			this.Label46.Size = new global::System.Drawing.Size(26, 13);
			this.Label46.TabIndex = 557;
			this.Label46.Text = "P54";
			// 
			// P54
			// 
			this.P54.Appearance = global::System.Windows.Forms.Appearance.Button;
			this.P54.BackColor = global::System.Drawing.Color.Green;
			this.P54.ForeColor = global::System.Drawing.Color.White;
			this.P54.Location = new global::System.Drawing.Point(127, 1);
			this.P54.Name = "P54";
			this.P54.Size = new global::System.Drawing.Size(16, 16);
			this.P54.TabIndex = 551;
			this.P54.UseVisualStyleBackColor = false;
			// 
			// Panel29
			// 
			this.Panel29.BackColor = global::System.Drawing.Color.Silver;
			this.Panel29.Controls.Add(this.Label58);
			this.Panel29.Controls.Add(this.P53);
			this.Panel29.Location = new global::System.Drawing.Point(183, 414);
			this.Panel29.Name = "Panel29";
			this.Panel29.Size = new global::System.Drawing.Size(145, 18);
			this.Panel29.TabIndex = 582;
			// 
			// Label43
			// 
			this.Label43.AutoSize = true;
			this.Label43.Font = new global::System.Drawing.Font("Microsoft Sans Serif", 8.25F, global::System.Drawing.FontStyle.Regular, global::System.Drawing.GraphicsUnit.Point, (byte)0);
			this.Label43.Location = new global::System.Drawing.Point(226, 433);
			this.Label43.Name = "Label43";
			this.Label43.Size = new global::System.Drawing.Size(71, 13);
			this.Label43.TabIndex = 581;
			this.Label43.Text = "2B : 19-20-20";
			// 
			// Label42
			// 
			this.Label42.AutoSize = true;
			this.Label42.Location = new global::System.Drawing.Point(226, 367);
			this.Label42.Name = "Label42";
			this.Label42.Size = new global::System.Drawing.Size(27, 13);
			this.Label42.TabIndex = 580;
			this.Label42.Text = "1CC";
			// 
			// Label40
			// 
			this.Label40.AutoSize = true;
			this.Label40.Location = new global::System.Drawing.Point(226, 335);
			this.Label40.Name = "Label40";
			this.Label40.Size = new global::System.Drawing.Size(27, 13);
			this.Label40.TabIndex = 579;
			this.Label40.Text = "1CB";
			// 
			// Label33
			// 
			this.Label33.AutoSize = true;
			this.Label33.Location = new global::System.Drawing.Point(62, 300);
			this.Label33.Name = "Label33";
			this.Label33.Size = new global::System.Drawing.Size(71, 13);
			this.Label33.TabIndex = 578;
			this.Label33.Text = "1B : 18-17-16";
			// 
			// Label30
			// 
			this.Label30.AutoSize = true;
			this.Label30.Location = new global::System.Drawing.Point(226, 300);
			this.Label30.Name = "Label30";
			this.Label30.Size = new global::System.Drawing.Size(78, 13);
			this.Label30.TabIndex = 577;
			this.Label30.Text = "1C : 17-16-16A";
			// 
			// Label31
			// 
			this.Label31.AutoSize = true;
			this.Label31.Location = new global::System.Drawing.Point(378, 300);
			this.Label31.Name = "Label31";
			this.Label31.Size = new global::System.Drawing.Size(72, 13);
			this.Label31.TabIndex = 576;
			this.Label31.Text = "1D : 12-14-15";
			// 
			// Label27
			// 
			this.Label27.AutoSize = true;
			this.Label27.Location = new global::System.Drawing.Point(545, 300);
			this.Label27.Name = "Label27";
			this.Label27.Size = new global::System.Drawing.Size(71, 13);
			this.Label27.TabIndex = 575;
			this.Label27.Text = "1E : 12-11-10";
			// 
			// Label28
			// 
			this.Label28.AutoSize = true;
			this.Label28.Location = new global::System.Drawing.Point(697, 300);
			this.Label28.Name = "Label28";
			this.Label28.Size = new global::System.Drawing.Size(58, 13);
			this.Label28.TabIndex = 574;
			this.Label28.Text = "1F : 10-9-8";
			// 
			// Label18
			// 
			this.Label18.AutoSize = true;
			this.Label18.Location = new global::System.Drawing.Point(563, 335);
			this.Label18.Name = "Label18";
			this.Label18.Size = new global::System.Drawing.Size(54, 13);
			this.Label18.TabIndex = 573;
			this.Label18.Text = "1G : 8-7-6";
			// 
			// Label20
			// 
			this.Label20.AutoSize = true;
			this.Label20.Location = new global::System.Drawing.Point(716, 335);
			this.Label20.Name = "Label20";
			this.Label20.Size = new global::System.Drawing.Size(54, 13);
			this.Label20.TabIndex = 572;
			this.Label20.Text = "1H : 6-5-4";
			// 
			// Label16
			// 
			this.Label16.AutoSize = true;
			this.Label16.Location = new global::System.Drawing.Point(590, 368);
			this.Label16.Name = "Label16";
			this.Label16.Size = new global::System.Drawing.Size(49, 13);
			this.Label16.TabIndex = 571;
			this.Label16.Text = "1I : 4-3-2";
			// 
			// Label8
			// 
			this.Label8.AutoSize = true;
			this.Label8.Location = new global::System.Drawing.Point(743, 368);
			this.Label8.Name = "Label8";
			this.Label8.Size = new global::System.Drawing.Size(51, 13);
			this.Label8.TabIndex = 570;
			this.Label8.Text = "1J : 2-1-0";
			// 
			// Panel26
			// 
			this.Panel26.BackColor = global::System.Drawing.Color.Silver;
			this.Panel26.Controls.Add(this.P29);
			this.Panel26.Controls.Add(this.Label14);
			this.Panel26.Controls.Add(this.Label83);
			this.Panel26.Controls.Add(this.P27);
			this.Panel26.Controls.Add(this.Label88);
			this.Panel26.Controls.Add(this.P30);
			this.Panel26.Location = new global::System.Drawing.Point(661, 447);
			this.Panel26.Name = "Panel26";
			this.Panel26.Size = new global::System.Drawing.Size(151, 18);
			this.Panel26.TabIndex = 569;
			// 
			// P29
			// 
			this.P29.Appearance = global::System.Windows.Forms.Appearance.Button;
			this.P29.BackColor = global::System.Drawing.Color.Green;
			this.P29.ForeColor = global::System.Drawing.Color.White;
			this.P29.Location = new global::System.Drawing.Point(79, 0);
			this.P29.Name = "P29";
			this.P29.Size = new global::System.Drawing.Size(16, 16);
			this.P29.TabIndex = 558;
			this.P29.UseVisualStyleBackColor = false;
			// 
			// Label14
			// 
			this.Label14.AutoSize = true;
			this.Label14.Location = new global::System.Drawing.Point(52, 2);
			this.Label14.Name = "Label14";
			this.Label14.Size = new global::System.Drawing.Size(26, 13);
			this.Label14.TabIndex = 559;
			this.Label14.Text = "P29";
			// 
			// Label83
			// 
			this.Label83.AutoSize = true;
			this.Label83.Location = new global::System.Drawing.Point(107, 2);
			this.Label83.Name = "Label83";
			this.Label83.Size = new global::System.Drawing.Size(26, 13);
			this.Label83.TabIndex = 557;
			this.Label83.Text = "P30";
			// 
			// P27
			// 
			this.P27.Appearance = global::System.Windows.Forms.Appearance.Button;
			this.P27.BackColor = global::System.Drawing.Color.Green;
			this.P27.ForeColor = global::System.Drawing.Color.White;
			this.P27.Location = new global::System.Drawing.Point(25, 1);
			this.P27.Name = "P27";
			this.P27.Size = new global::System.Drawing.Size(16, 16);
			this.P27.TabIndex = 550;
			this.P27.UseVisualStyleBackColor = false;
			// 
			// Label88
			// 
			this.Label88.AutoSize = true;
			this.Label88.Location = new global::System.Drawing.Point(2, 2);
			this.Label88.Name = "Label88";
			this.Label88.Size = new global::System.Drawing.Size(26, 13);
			this.Label88.TabIndex = 556;
			this.Label88.Text = "P27";
			// 
			// P30
			// 
			this.P30.Appearance = global::System.Windows.Forms.Appearance.Button;
			this.P30.BackColor = global::System.Drawing.Color.Green;
			this.P30.ForeColor = global::System.Drawing.Color.White;
			this.P30.Location = new global::System.Drawing.Point(131, 0);
			this.P30.Name = "P30";
			this.P30.Size = new global::System.Drawing.Size(16, 16);
			this.P30.TabIndex = 551;
			this.P30.UseVisualStyleBackColor = false;
			// 
			// Panel27
			// 
			this.Panel27.BackColor = global::System.Drawing.Color.Silver;
			this.Panel27.Controls.Add(this.Label34);
			this.Panel27.Controls.Add(this.P26);
			this.Panel27.Controls.Add(this.Label106);
			this.Panel27.Controls.Add(this.P23);
			this.Panel27.Controls.Add(this.Label107);
			this.Panel27.Controls.Add(this.P25);
			this.Panel27.Location = new global::System.Drawing.Point(502, 447);
			this.Panel27.Name = "Panel27";
			this.Panel27.Size = new global::System.Drawing.Size(145, 18);
			this.Panel27.TabIndex = 568;
			// 
			// Label34
			// 
			this.Label34.AutoSize = true;
			this.Label34.Location = new global::System.Drawing.Point(53, 2);
			this.Label34.Name = "Label34";
			this.Label34.Size = new global::System.Drawing.Size(26, 13);
			this.Label34.TabIndex = 559;
			this.Label34.Text = "P26";
			// 
			// P26
			// 
			this.P26.Appearance = global::System.Windows.Forms.Appearance.Button;
			this.P26.BackColor = global::System.Drawing.Color.Green;
			this.P26.ForeColor = global::System.Drawing.Color.White;
			this.P26.Location = new global::System.Drawing.Point(77, 0);
			this.P26.Name = "P26";
			this.P26.Size = new global::System.Drawing.Size(16, 16);
			this.P26.TabIndex = 558;
			this.P26.UseVisualStyleBackColor = false;
			// 
			// Label106
			// 
			this.Label106.AutoSize = true;
			this.Label106.Location = new global::System.Drawing.Point(102, 2);
			this.Label106.Name = "Label106";
			this.Label106.Size = new global::System.Drawing.Size(26, 13);
			this.Label106.TabIndex = 557;
			this.Label106.Text = "P25";
			// 
			// P23
			// 
			this.P23.Appearance = global::System.Windows.Forms.Appearance.Button;
			this.P23.BackColor = global::System.Drawing.Color.Green;
			this.P23.ForeColor = global::System.Drawing.Color.White;
			this.P23.Location = new global::System.Drawing.Point(28, 0);
			this.P23.Name = "P23";
			this.P23.Size = new global::System.Drawing.Size(16, 16);
			this.P23.TabIndex = 550;
			this.P23.UseVisualStyleBackColor = false;
			// 
			// Label107
			// 
			this.Label107.AutoSize = true;
			this.Label107.Location = new global::System.Drawing.Point(3, 2);
			this.Label107.Name = "Label107";
			this.Label107.Size = new global::System.Drawing.Size(26, 13);
			this.Label107.TabIndex = 556;
			this.Label107.Text = "P23";
			// 
			// P25
			// 
			this.P25.Appearance = global::System.Windows.Forms.Appearance.Button;
			this.P25.BackColor = global::System.Drawing.Color.Green;
			this.P25.ForeColor = global::System.Drawing.Color.White;
			this.P25.Location = new global::System.Drawing.Point(129, 0);
			this.P25.Name = "P25";
			this.P25.Size = new global::System.Drawing.Size(16, 16);
			this.P25.TabIndex = 551;
			this.P25.UseVisualStyleBackColor = false;
			// 
			// Panel18
			// 
			this.Panel18.BackColor = global::System.Drawing.Color.Silver;
			this.Panel18.Controls.Add(this.Label2);
			this.Panel18.Controls.Add(this.P1);
			this.Panel18.Controls.Add(this.Label4);
			this.Panel18.Controls.Add(this.P2);
			this.Panel18.Controls.Add(this.Label6);
			this.Panel18.Controls.Add(this.P0);
			this.Panel18.Location = new global::System.Drawing.Point(710, 382);
			this.Panel18.Name = "Panel18";
			this.Panel18.Size = new global::System.Drawing.Size(145, 18);
			this.Panel18.TabIndex = 567;
			// 
			// Label2
			// 
			this.Label2.AutoSize = true;
			this.Label2.Location = new global::System.Drawing.Point(57, 2);
			this.Label2.Name = "Label2";
			this.Label2.Size = new global::System.Drawing.Size(20, 13);
			this.Label2.TabIndex = 559;
			this.Label2.Text = "P1";
			// 
			// P1
			// 
			this.P1.Appearance = global::System.Windows.Forms.Appearance.Button;
			this.P1.BackColor = global::System.Drawing.Color.Green;
			this.P1.ForeColor = global::System.Drawing.Color.White;
			this.P1.Location = new global::System.Drawing.Point(75, 0);
			this.P1.Name = "P1";
			this.P1.Size = new global::System.Drawing.Size(16, 16);
			this.P1.TabIndex = 558;
			this.P1.UseVisualStyleBackColor = false;
			// 
			// Label4
			// 
			this.Label4.AutoSize = true;
			this.Label4.Location = new global::System.Drawing.Point(107, 2);
			this.Label4.Name = "Label4";
			this.Label4.Size = new global::System.Drawing.Size(20, 13);
			this.Label4.TabIndex = 557;
			this.Label4.Text = "P0";
			// 
			// P2
			// 
			this.P2.Appearance = global::System.Windows.Forms.Appearance.Button;
			this.P2.BackColor = global::System.Drawing.Color.Green;
			this.P2.ForeColor = global::System.Drawing.Color.White;
			this.P2.Location = new global::System.Drawing.Point(28, 0);
			this.P2.Name = "P2";
			this.P2.Size = new global::System.Drawing.Size(16, 16);
			this.P2.TabIndex = 550;
			this.P2.UseVisualStyleBackColor = false;
			// 
			// Label6
			// 
			this.Label6.AutoSize = true;
			this.Label6.Location = new global::System.Drawing.Point(10, 2);
			this.Label6.Name = "Label6";
			this.Label6.Size = new global::System.Drawing.Size(20, 13);
			this.Label6.TabIndex = 556;
			this.Label6.Text = "P2";
			// 
			// P0
			// 
			this.P0.Appearance = global::System.Windows.Forms.Appearance.Button;
			this.P0.BackColor = global::System.Drawing.Color.Green;
			this.P0.ForeColor = global::System.Drawing.Color.White;
			this.P0.Location = new global::System.Drawing.Point(126, 0);
			this.P0.Name = "P0";
			this.P0.Size = new global::System.Drawing.Size(16, 16);
			this.P0.TabIndex = 551;
			this.P0.UseVisualStyleBackColor = false;
			// 
			// Panel15
			// 
			this.Panel15.BackColor = global::System.Drawing.Color.Silver;
			this.Panel15.Controls.Add(this.Label38);
			this.Panel15.Controls.Add(this.P21);
			this.Panel15.Controls.Add(this.Label39);
			this.Panel15.Controls.Add(this.P22);
			this.Panel15.Location = new global::System.Drawing.Point(342, 447);
			this.Panel15.Name = "Panel15";
			this.Panel15.Size = new global::System.Drawing.Size(145, 18);
			this.Panel15.TabIndex = 564;
			// 
			// Label38
			// 
			this.Label38.AutoSize = true;
			this.Label38.Location = new global::System.Drawing.Point(101, 2);
			this.Label38.Name = "Label38";
			this.Label38.Size = new global::System.Drawing.Size(26, 13);
			this.Label38.TabIndex = 557;
			this.Label38.Text = "P22";
			// 
			// P21
			// 
			this.P21.Appearance = global::System.Windows.Forms.Appearance.Button;
			this.P21.BackColor = global::System.Drawing.Color.Green;
			this.P21.ForeColor = global::System.Drawing.Color.White;
			this.P21.Location = new global::System.Drawing.Point(28, 0);
			this.P21.Name = "P21";
			this.P21.Size = new global::System.Drawing.Size(16, 16);
			this.P21.TabIndex = 550;
			this.P21.UseVisualStyleBackColor = false;
			// 
			// Label39
			// 
			this.Label39.AutoSize = true;
			this.Label39.Location = new global::System.Drawing.Point(3, 2);
			this.Label39.Name = "Label39";
			this.Label39.Size = new global::System.Drawing.Size(26, 13);
			this.Label39.TabIndex = 556;
			this.Label39.Text = "P21";
			// 
			// P22
			// 
			this.P22.Appearance = global::System.Windows.Forms.Appearance.Button;
			this.P22.BackColor = global::System.Drawing.Color.Green;
			this.P22.ForeColor = global::System.Drawing.Color.White;
			this.P22.Location = new global::System.Drawing.Point(126, 0);
			this.P22.Name = "P22";
			this.P22.Size = new global::System.Drawing.Size(16, 16);
			this.P22.TabIndex = 551;
			this.P22.UseVisualStyleBackColor = false;
			// 
			// Panel14
			// 
			this.Panel14.BackColor = global::System.Drawing.Color.Silver;
			this.Panel14.Controls.Add(this.Label35);
			this.Panel14.Controls.Add(this.P19);
			this.Panel14.Controls.Add(this.Label36);
			this.Panel14.Controls.Add(this.P20);
			this.Panel14.Location = new global::System.Drawing.Point(183, 447);
			this.Panel14.Name = "Panel14";
			this.Panel14.Size = new global::System.Drawing.Size(145, 18);
			this.Panel14.TabIndex = 561;
			// 
			// Label35
			// 
			this.Label35.AutoSize = true;
			this.Label35.Location = new global::System.Drawing.Point(100, 2);
			this.Label35.Name = "Label35";
			this.Label35.Size = new global::System.Drawing.Size(26, 13);
			this.Label35.TabIndex = 557;
			this.Label35.Text = "P20";
			// 
			// P19
			// 
			this.P19.Appearance = global::System.Windows.Forms.Appearance.Button;
			this.P19.BackColor = global::System.Drawing.Color.Green;
			this.P19.ForeColor = global::System.Drawing.Color.White;
			this.P19.Location = new global::System.Drawing.Point(28, 0);
			this.P19.Name = "P19";
			this.P19.Size = new global::System.Drawing.Size(16, 16);
			this.P19.TabIndex = 550;
			this.P19.UseVisualStyleBackColor = false;
			// 
			// Label36
			// 
			this.Label36.AutoSize = true;
			this.Label36.Location = new global::System.Drawing.Point(3, 2);
			this.Label36.Name = "Label36";
			this.Label36.Size = new global::System.Drawing.Size(26, 13);
			this.Label36.TabIndex = 556;
			this.Label36.Text = "P19";
			// 
			// P20
			// 
			this.P20.Appearance = global::System.Windows.Forms.Appearance.Button;
			this.P20.BackColor = global::System.Drawing.Color.Green;
			this.P20.ForeColor = global::System.Drawing.Color.White;
			this.P20.Location = new global::System.Drawing.Point(126, 0);
			this.P20.Name = "P20";
			this.P20.Size = new global::System.Drawing.Size(16, 16);
			this.P20.TabIndex = 551;
			this.P20.UseVisualStyleBackColor = false;
			// 
			// Panel16
			// 
			this.Panel16.BackColor = global::System.Drawing.Color.Silver;
			this.Panel16.Controls.Add(this.Label41);
			this.Panel16.Controls.Add(this.P56);
			this.Panel16.Location = new global::System.Drawing.Point(342, 414);
			this.Panel16.Name = "Panel16";
			this.Panel16.Size = new global::System.Drawing.Size(145, 18);
			this.Panel16.TabIndex = 563;
			// 
			// Label41
			// 
			this.Label41.AutoSize = true;
			this.Label41.Location = new global::System.Drawing.Point(101, 2);
			this.Label41.Name = "Label41";
			this.Label41.Size = new global::System.Drawing.Size(26, 13);
			this.Label41.TabIndex = 557;
			this.Label41.Text = "P56";
			// 
			// P56
			// 
			this.P56.Appearance = global::System.Windows.Forms.Appearance.Button;
			this.P56.BackColor = global::System.Drawing.Color.Green;
			this.P56.ForeColor = global::System.Drawing.Color.White;
			this.P56.Location = new global::System.Drawing.Point(126, 1);
			this.P56.Name = "P56";
			this.P56.Size = new global::System.Drawing.Size(16, 16);
			this.P56.TabIndex = 551;
			this.P56.UseVisualStyleBackColor = false;
			// 
			// Panel13
			// 
			this.Panel13.BackColor = global::System.Drawing.Color.Silver;
			this.Panel13.Controls.Add(this.Label32);
			this.Panel13.Controls.Add(this.P63);
			this.Panel13.Location = new global::System.Drawing.Point(183, 381);
			this.Panel13.Name = "Panel13";
			this.Panel13.Size = new global::System.Drawing.Size(145, 18);
			this.Panel13.TabIndex = 560;
			// 
			// Label32
			// 
			this.Label32.AutoSize = true;
			this.Label32.Location = new global::System.Drawing.Point(100, 2);
			this.Label32.Name = "Label32";
			this.Label32.Size = new global::System.Drawing.Size(26, 13);
			this.Label32.TabIndex = 557;
			this.Label32.Text = "P63";
			// 
			// P63
			// 
			this.P63.Appearance = global::System.Windows.Forms.Appearance.Button;
			this.P63.BackColor = global::System.Drawing.Color.Green;
			this.P63.ForeColor = global::System.Drawing.Color.White;
			this.P63.Location = new global::System.Drawing.Point(126, 0);
			this.P63.Name = "P63";
			this.P63.Size = new global::System.Drawing.Size(16, 16);
			this.P63.TabIndex = 551;
			this.P63.UseVisualStyleBackColor = false;
			// 
			// Panel3
			// 
			this.Panel3.BackColor = global::System.Drawing.Color.Silver;
			this.Panel3.Controls.Add(this.Label3);
			this.Panel3.Controls.Add(this.P17);
			this.Panel3.Controls.Add(this.P18);
			this.Panel3.Controls.Add(this.Label1);
			this.Panel3.Location = new global::System.Drawing.Point(23, 314);
			this.Panel3.Name = "Panel3";
			this.Panel3.Size = new global::System.Drawing.Size(145, 18);
			this.Panel3.TabIndex = 557;
			// 
			// Label3
			// 
			this.Label3.AutoSize = true;
			this.Label3.Location = new global::System.Drawing.Point(50, 2);
			this.Label3.Name = "Label3";
			this.Label3.Size = new global::System.Drawing.Size(26, 13);
			this.Label3.TabIndex = 559;
			this.Label3.Text = "P17";
			// 
			// P17
			// 
			this.P17.Appearance = global::System.Windows.Forms.Appearance.Button;
			this.P17.BackColor = global::System.Drawing.Color.Green;
			this.P17.ForeColor = global::System.Drawing.Color.White;
			this.P17.Location = new global::System.Drawing.Point(75, 0);
			this.P17.Name = "P17";
			this.P17.Size = new global::System.Drawing.Size(16, 16);
			this.P17.TabIndex = 558;
			this.P17.UseVisualStyleBackColor = false;
			// 
			// P18
			// 
			this.P18.Appearance = global::System.Windows.Forms.Appearance.Button;
			this.P18.BackColor = global::System.Drawing.Color.Green;
			this.P18.ForeColor = global::System.Drawing.Color.White;
			this.P18.Location = new global::System.Drawing.Point(28, 0);
			this.P18.Name = "P18";
			this.P18.Size = new global::System.Drawing.Size(16, 16);
			this.P18.TabIndex = 550;
			this.P18.UseVisualStyleBackColor = false;
			// 
			// Label1
			// 
			this.Label1.AutoSize = true;
			this.Label1.Location = new global::System.Drawing.Point(3, 2);
			this.Label1.Name = "Label1";
			this.Label1.Size = new global::System.Drawing.Size(26, 13);
			this.Label1.TabIndex = 556;
			this.Label1.Text = "P18";
			// 
			// Panel17
			// 
			this.Panel17.BackColor = global::System.Drawing.Color.Silver;
			this.Panel17.Controls.Add(this.Label44);
			this.Panel17.Controls.Add(this.P55);
			this.Panel17.Location = new global::System.Drawing.Point(342, 381);
			this.Panel17.Name = "Panel17";
			this.Panel17.Size = new global::System.Drawing.Size(145, 18);
			this.Panel17.TabIndex = 562;
			// 
			// Label44
			// 
			this.Label44.AutoSize = true;
			this.Label44.Location = new global::System.Drawing.Point(101, 2);
			this.Label44.Name = "Label44";
			this.Label44.Size = new global::System.Drawing.Size(26, 13);
			this.Label44.TabIndex = 557;
			this.Label44.Text = "P55";
			// 
			// P55
			// 
			this.P55.Appearance = global::System.Windows.Forms.Appearance.Button;
			this.P55.BackColor = global::System.Drawing.Color.Green;
			this.P55.ForeColor = global::System.Drawing.Color.White;
			this.P55.Location = new global::System.Drawing.Point(126, 0);
			this.P55.Name = "P55";
			this.P55.Size = new global::System.Drawing.Size(16, 16);
			this.P55.TabIndex = 551;
			this.P55.UseVisualStyleBackColor = false;
			// 
			// Panel12
			// 
			this.Panel12.BackColor = global::System.Drawing.Color.Silver;
			this.Panel12.Controls.Add(this.Label29);
			this.Panel12.Controls.Add(this.P64);
			this.Panel12.Location = new global::System.Drawing.Point(183, 348);
			this.Panel12.Name = "Panel12";
			this.Panel12.Size = new global::System.Drawing.Size(145, 18);
			this.Panel12.TabIndex = 560;
			// 
			// Label29
			// 
			this.Label29.AutoSize = true;
			this.Label29.Location = new global::System.Drawing.Point(100, 2);
			this.Label29.Name = "Label29";
			this.Label29.Size = new global::System.Drawing.Size(26, 13);
			this.Label29.TabIndex = 557;
			this.Label29.Text = "P64";
			// 
			// P64
			// 
			this.P64.Appearance = global::System.Windows.Forms.Appearance.Button;
			this.P64.BackColor = global::System.Drawing.Color.Green;
			this.P64.ForeColor = global::System.Drawing.Color.White;
			this.P64.Location = new global::System.Drawing.Point(126, 0);
			this.P64.Name = "P64";
			this.P64.Size = new global::System.Drawing.Size(16, 16);
			this.P64.TabIndex = 551;
			this.P64.UseVisualStyleBackColor = false;
			// 
			// Panel11
			// 
			this.Panel11.BackColor = global::System.Drawing.Color.Silver;
			this.Panel11.Controls.Add(this.Label57);
			this.Panel11.Controls.Add(this.P52);
			this.Panel11.Location = new global::System.Drawing.Point(183, 278);
			this.Panel11.Name = "Panel11";
			this.Panel11.Size = new global::System.Drawing.Size(145, 18);
			this.Panel11.TabIndex = 560;
			// 
			// Label57
			// 
			this.Label57.AutoSize = true;
			this.Label57.Location = new global::System.Drawing.Point(100, 3);
			this.Label57.Name = "Label57";
			this.Label57.Size = new global::System.Drawing.Size(26, 13);
			this.Label57.TabIndex = 559;
			this.Label57.Text = "P52";
			// 
			// P52
			// 
			this.P52.Appearance = global::System.Windows.Forms.Appearance.Button;
			this.P52.BackColor = global::System.Drawing.Color.Green;
			this.P52.ForeColor = global::System.Drawing.Color.White;
			this.P52.Location = new global::System.Drawing.Point(126, 1);
			this.P52.Name = "P52";
			this.P52.Size = new global::System.Drawing.Size(16, 16);
			this.P52.TabIndex = 558;
			this.P52.UseVisualStyleBackColor = false;
			// 
			// Label26
			// 
			this.Label26.AutoSize = true;
			this.Label26.Location = new global::System.Drawing.Point(46, 2);
			this.Label26.Name = "Label26";
			this.Label26.Size = new global::System.Drawing.Size(26, 13);
			this.Label26.TabIndex = 557;
			this.Label26.Text = "P16";
			// 
			// P16
			// 
			this.P16.Appearance = global::System.Windows.Forms.Appearance.Button;
			this.P16.BackColor = global::System.Drawing.Color.Green;
			this.P16.ForeColor = global::System.Drawing.Color.White;
			this.P16.Location = new global::System.Drawing.Point(72, 0);
			this.P16.Name = "P16";
			this.P16.Size = new global::System.Drawing.Size(16, 16);
			this.P16.TabIndex = 551;
			this.P16.UseVisualStyleBackColor = false;
			// 
			// Panel7
			// 
			this.Panel7.BackColor = global::System.Drawing.Color.Silver;
			this.Panel7.Controls.Add(this.Label13);
			this.Panel7.Controls.Add(this.P7);
			this.Panel7.Controls.Add(this.P8);
			this.Panel7.Controls.Add(this.Label15);
			this.Panel7.Location = new global::System.Drawing.Point(526, 348);
			this.Panel7.Name = "Panel7";
			this.Panel7.Size = new global::System.Drawing.Size(145, 18);
			this.Panel7.TabIndex = 566;
			// 
			// Label13
			// 
			this.Label13.AutoSize = true;
			this.Label13.Location = new global::System.Drawing.Point(57, 1);
			this.Label13.Name = "Label13";
			this.Label13.Size = new global::System.Drawing.Size(20, 13);
			this.Label13.TabIndex = 559;
			this.Label13.Text = "P7";
			// 
			// P7
			// 
			this.P7.Appearance = global::System.Windows.Forms.Appearance.Button;
			this.P7.BackColor = global::System.Drawing.Color.Green;
			this.P7.ForeColor = global::System.Drawing.Color.White;
			this.P7.Location = new global::System.Drawing.Point(75, 0);
			this.P7.Name = "P7";
			this.P7.Size = new global::System.Drawing.Size(16, 16);
			this.P7.TabIndex = 558;
			this.P7.UseVisualStyleBackColor = false;
			// 
			// P8
			// 
			this.P8.Appearance = global::System.Windows.Forms.Appearance.Button;
			this.P8.BackColor = global::System.Drawing.Color.Green;
			this.P8.ForeColor = global::System.Drawing.Color.White;
			this.P8.Location = new global::System.Drawing.Point(28, 0);
			this.P8.Name = "P8";
			this.P8.Size = new global::System.Drawing.Size(16, 16);
			this.P8.TabIndex = 550;
			this.P8.UseVisualStyleBackColor = false;
			// 
			// Label15
			// 
			this.Label15.AutoSize = true;
			this.Label15.Location = new global::System.Drawing.Point(9, 1);
			this.Label15.Name = "Label15";
			this.Label15.Size = new global::System.Drawing.Size(20, 13);
			this.Label15.TabIndex = 556;
			this.Label15.Text = "P8";
			// 
			// Panel5
			// 
			this.Panel5.BackColor = global::System.Drawing.Color.Silver;
			this.Panel5.Controls.Add(this.Label7);
			this.Panel5.Controls.Add(this.P11);
			this.Panel5.Controls.Add(this.P12);
			this.Panel5.Controls.Add(this.Label9);
			this.Panel5.Location = new global::System.Drawing.Point(502, 314);
			this.Panel5.Name = "Panel5";
			this.Panel5.Size = new global::System.Drawing.Size(145, 18);
			this.Panel5.TabIndex = 562;
			// 
			// Label7
			// 
			this.Label7.AutoSize = true;
			this.Label7.Location = new global::System.Drawing.Point(51, 2);
			this.Label7.Name = "Label7";
			this.Label7.Size = new global::System.Drawing.Size(26, 13);
			this.Label7.TabIndex = 559;
			this.Label7.Text = "P11";
			// 
			// P11
			// 
			this.P11.Appearance = global::System.Windows.Forms.Appearance.Button;
			this.P11.BackColor = global::System.Drawing.Color.Green;
			this.P11.ForeColor = global::System.Drawing.Color.White;
			this.P11.Location = new global::System.Drawing.Point(75, 0);
			this.P11.Name = "P11";
			this.P11.Size = new global::System.Drawing.Size(16, 16);
			this.P11.TabIndex = 558;
			this.P11.UseVisualStyleBackColor = false;
			// 
			// P12
			// 
			this.P12.Appearance = global::System.Windows.Forms.Appearance.Button;
			this.P12.BackColor = global::System.Drawing.Color.Green;
			this.P12.ForeColor = global::System.Drawing.Color.White;
			this.P12.Location = new global::System.Drawing.Point(28, 0);
			this.P12.Name = "P12";
			this.P12.Size = new global::System.Drawing.Size(16, 16);
			this.P12.TabIndex = 550;
			this.P12.UseVisualStyleBackColor = false;
			// 
			// Label9
			// 
			this.Label9.AutoSize = true;
			this.Label9.Location = new global::System.Drawing.Point(3, 2);
			this.Label9.Name = "Label9";
			this.Label9.Size = new global::System.Drawing.Size(26, 13);
			this.Label9.TabIndex = 556;
			this.Label9.Text = "P12";
			// 
			// Panel8
			// 
			this.Panel8.BackColor = global::System.Drawing.Color.Silver;
			this.Panel8.Controls.Add(this.Label17);
			this.Panel8.Controls.Add(this.P3);
			this.Panel8.Location = new global::System.Drawing.Point(551, 382);
			this.Panel8.Name = "Panel8";
			this.Panel8.Size = new global::System.Drawing.Size(145, 18);
			this.Panel8.TabIndex = 564;
			// 
			// Label17
			// 
			this.Label17.AutoSize = true;
			this.Label17.Location = new global::System.Drawing.Point(105, 2);
			this.Label17.Name = "Label17";
			this.Label17.Size = new global::System.Drawing.Size(20, 13);
			this.Label17.TabIndex = 557;
			this.Label17.Text = "P3";
			// 
			// P3
			// 
			this.P3.Appearance = global::System.Windows.Forms.Appearance.Button;
			this.P3.BackColor = global::System.Drawing.Color.Green;
			this.P3.ForeColor = global::System.Drawing.Color.White;
			this.P3.Location = new global::System.Drawing.Point(126, 0);
			this.P3.Name = "P3";
			this.P3.Size = new global::System.Drawing.Size(16, 16);
			this.P3.TabIndex = 551;
			this.P3.UseVisualStyleBackColor = false;
			// 
			// Panel4
			// 
			this.Panel4.BackColor = global::System.Drawing.Color.Silver;
			this.Panel4.Controls.Add(this.Label5);
			this.Panel4.Controls.Add(this.P16A);
			this.Panel4.Controls.Add(this.Label26);
			this.Panel4.Controls.Add(this.P16);
			this.Panel4.Location = new global::System.Drawing.Point(183, 314);
			this.Panel4.Name = "Panel4";
			this.Panel4.Size = new global::System.Drawing.Size(145, 18);
			this.Panel4.TabIndex = 560;
			// 
			// Label5
			// 
			this.Label5.AutoSize = true;
			this.Label5.Location = new global::System.Drawing.Point(93, 2);
			this.Label5.Name = "Label5";
			this.Label5.Size = new global::System.Drawing.Size(33, 13);
			this.Label5.TabIndex = 557;
			this.Label5.Text = "P16A";
			// 
			// P16A
			// 
			this.P16A.Appearance = global::System.Windows.Forms.Appearance.Button;
			this.P16A.BackColor = global::System.Drawing.Color.Green;
			this.P16A.ForeColor = global::System.Drawing.Color.White;
			this.P16A.Location = new global::System.Drawing.Point(126, 0);
			this.P16A.Name = "P16A";
			this.P16A.Size = new global::System.Drawing.Size(16, 16);
			this.P16A.TabIndex = 551;
			this.P16A.UseVisualStyleBackColor = false;
			// 
			// Panel9
			// 
			this.Panel9.BackColor = global::System.Drawing.Color.Silver;
			this.Panel9.Controls.Add(this.Label19);
			this.Panel9.Controls.Add(this.P9);
			this.Panel9.Controls.Add(this.P10);
			this.Panel9.Controls.Add(this.Label21);
			this.Panel9.Location = new global::System.Drawing.Point(662, 314);
			this.Panel9.Name = "Panel9";
			this.Panel9.Size = new global::System.Drawing.Size(145, 18);
			this.Panel9.TabIndex = 565;
			// 
			// Label19
			// 
			this.Label19.AutoSize = true;
			this.Label19.Location = new global::System.Drawing.Point(55, 2);
			this.Label19.Name = "Label19";
			this.Label19.Size = new global::System.Drawing.Size(20, 13);
			this.Label19.TabIndex = 559;
			this.Label19.Text = "P9";
			// 
			// P9
			// 
			this.P9.Appearance = global::System.Windows.Forms.Appearance.Button;
			this.P9.BackColor = global::System.Drawing.Color.Green;
			this.P9.ForeColor = global::System.Drawing.Color.White;
			this.P9.Location = new global::System.Drawing.Point(75, 0);
			this.P9.Name = "P9";
			this.P9.Size = new global::System.Drawing.Size(16, 16);
			this.P9.TabIndex = 558;
			this.P9.UseVisualStyleBackColor = false;
			// 
			// P10
			// 
			this.P10.Appearance = global::System.Windows.Forms.Appearance.Button;
			this.P10.BackColor = global::System.Drawing.Color.Green;
			this.P10.ForeColor = global::System.Drawing.Color.White;
			this.P10.Location = new global::System.Drawing.Point(28, 0);
			this.P10.Name = "P10";
			this.P10.Size = new global::System.Drawing.Size(16, 16);
			this.P10.TabIndex = 550;
			this.P10.UseVisualStyleBackColor = false;
			// 
			// Label21
			// 
			this.Label21.AutoSize = true;
			this.Label21.Location = new global::System.Drawing.Point(3, 2);
			this.Label21.Name = "Label21";
			this.Label21.Size = new global::System.Drawing.Size(26, 13);
			this.Label21.TabIndex = 556;
			this.Label21.Text = "P10";
			// 
			// Panel6
			// 
			this.Panel6.BackColor = global::System.Drawing.Color.Silver;
			this.Panel6.Controls.Add(this.Label10);
			this.Panel6.Controls.Add(this.P14);
			this.Panel6.Controls.Add(this.Label11);
			this.Panel6.Controls.Add(this.P15);
			this.Panel6.Controls.Add(this.Label12);
			this.Panel6.Controls.Add(this.P13);
			this.Panel6.Location = new global::System.Drawing.Point(343, 314);
			this.Panel6.Name = "Panel6";
			this.Panel6.Size = new global::System.Drawing.Size(145, 18);
			this.Panel6.TabIndex = 561;
			// 
			// Label10
			// 
			this.Label10.AutoSize = true;
			this.Label10.Location = new global::System.Drawing.Point(50, 2);
			this.Label10.Name = "Label10";
			this.Label10.Size = new global::System.Drawing.Size(26, 13);
			this.Label10.TabIndex = 559;
			this.Label10.Text = "P14";
			// 
			// P14
			// 
			this.P14.Appearance = global::System.Windows.Forms.Appearance.Button;
			this.P14.BackColor = global::System.Drawing.Color.Green;
			this.P14.ForeColor = global::System.Drawing.Color.White;
			this.P14.Location = new global::System.Drawing.Point(75, 0);
			this.P14.Name = "P14";
			this.P14.Size = new global::System.Drawing.Size(16, 16);
			this.P14.TabIndex = 558;
			this.P14.UseVisualStyleBackColor = false;
			// 
			// Label11
			// 
			this.Label11.AutoSize = true;
			this.Label11.Location = new global::System.Drawing.Point(101, 2);
			this.Label11.Name = "Label11";
			this.Label11.Size = new global::System.Drawing.Size(26, 13);
			this.Label11.TabIndex = 557;
			this.Label11.Text = "P13";
			// 
			// P15
			// 
			this.P15.Appearance = global::System.Windows.Forms.Appearance.Button;
			this.P15.BackColor = global::System.Drawing.Color.Green;
			this.P15.ForeColor = global::System.Drawing.Color.White;
			this.P15.Location = new global::System.Drawing.Point(28, 0);
			this.P15.Name = "P15";
			this.P15.Size = new global::System.Drawing.Size(16, 16);
			this.P15.TabIndex = 550;
			this.P15.UseVisualStyleBackColor = false;
			// 
			// Label12
			// 
			this.Label12.AutoSize = true;
			this.Label12.Location = new global::System.Drawing.Point(3, 2);
			this.Label12.Name = "Label12";
			this.Label12.Size = new global::System.Drawing.Size(26, 13);
			this.Label12.TabIndex = 556;
			this.Label12.Text = "P15";
			// 
			// P13
			// 
			this.P13.Appearance = global::System.Windows.Forms.Appearance.Button;
			this.P13.BackColor = global::System.Drawing.Color.Green;
			this.P13.ForeColor = global::System.Drawing.Color.White;
			this.P13.Location = new global::System.Drawing.Point(126, 0);
			this.P13.Name = "P13";
			this.P13.Size = new global::System.Drawing.Size(16, 16);
			this.P13.TabIndex = 551;
			this.P13.UseVisualStyleBackColor = false;
			// 
			// Panel10
			// 
			this.Panel10.BackColor = global::System.Drawing.Color.Silver;
			this.Panel10.Controls.Add(this.Label22);
			this.Panel10.Controls.Add(this.P5);
			this.Panel10.Controls.Add(this.Label23);
			this.Panel10.Controls.Add(this.P6);
			this.Panel10.Controls.Add(this.Label24);
			this.Panel10.Controls.Add(this.P4);
			this.Panel10.Location = new global::System.Drawing.Point(685, 348);
			this.Panel10.Name = "Panel10";
			this.Panel10.Size = new global::System.Drawing.Size(145, 18);
			this.Panel10.TabIndex = 563;
			// 
			// Label22
			// 
			this.Label22.AutoSize = true;
			this.Label22.Location = new global::System.Drawing.Point(55, 2);
			this.Label22.Name = "Label22";
			this.Label22.Size = new global::System.Drawing.Size(20, 13);
			this.Label22.TabIndex = 559;
			this.Label22.Text = "P5";
			// 
			// P5
			// 
			this.P5.Appearance = global::System.Windows.Forms.Appearance.Button;
			this.P5.BackColor = global::System.Drawing.Color.Green;
			this.P5.ForeColor = global::System.Drawing.Color.White;
			this.P5.Location = new global::System.Drawing.Point(75, 0);
			this.P5.Name = "P5";
			this.P5.Size = new global::System.Drawing.Size(16, 16);
			this.P5.TabIndex = 558;
			this.P5.UseVisualStyleBackColor = false;
			// 
			// Label23
			// 
			this.Label23.AutoSize = true;
			this.Label23.Location = new global::System.Drawing.Point(107, 2);
			this.Label23.Name = "Label23";
			this.Label23.Size = new global::System.Drawing.Size(20, 13);
			this.Label23.TabIndex = 557;
			this.Label23.Text = "P4";
			// 
			// P6
			// 
			this.P6.Appearance = global::System.Windows.Forms.Appearance.Button;
			this.P6.BackColor = global::System.Drawing.Color.Green;
			this.P6.ForeColor = global::System.Drawing.Color.White;
			this.P6.Location = new global::System.Drawing.Point(28, 0);
			this.P6.Name = "P6";
			this.P6.Size = new global::System.Drawing.Size(16, 16);
			this.P6.TabIndex = 550;
			this.P6.UseVisualStyleBackColor = false;
			// 
			// Label24
			// 
			this.Label24.AutoSize = true;
			this.Label24.Location = new global::System.Drawing.Point(9, 2);
			this.Label24.Name = "Label24";
			this.Label24.Size = new global::System.Drawing.Size(20, 13);
			this.Label24.TabIndex = 556;
			this.Label24.Text = "P6";
			// 
			// P4
			// 
			this.P4.Appearance = global::System.Windows.Forms.Appearance.Button;
			this.P4.BackColor = global::System.Drawing.Color.Green;
			this.P4.ForeColor = global::System.Drawing.Color.White;
			this.P4.Location = new global::System.Drawing.Point(126, -1);
			this.P4.Name = "P4";
			this.P4.Size = new global::System.Drawing.Size(16, 16);
			this.P4.TabIndex = 551;
			this.P4.UseVisualStyleBackColor = false;
			// 
			// Label177
			// 
			this.Label177.AutoSize = true;
			this.Label177.Location = new global::System.Drawing.Point(9, 90);
			this.Label177.Name = "Label177";
			this.Label177.Size = new global::System.Drawing.Size(67, 13);
			this.Label177.TabIndex = 540;
			this.Label177.Text = "TEST LAMP";
			// 
			// BRswCycIC
			// 
			this.BRswCycIC.AutoSize = true;
			this.BRswCycIC.Location = new global::System.Drawing.Point(54, 105);
			this.BRswCycIC.Name = "BRswCycIC";
			this.BRswCycIC.Size = new global::System.Drawing.Size(22, 13);
			this.BRswCycIC.TabIndex = 574;
			this.BRswCycIC.Text = "run";
			// 
			// BLswCycIC
			// 
			this.BLswCycIC.AutoSize = true;
			this.BLswCycIC.Location = new global::System.Drawing.Point(3, 105);
			this.BLswCycIC.Name = "BLswCycIC";
			this.BLswCycIC.Size = new global::System.Drawing.Size(27, 13);
			this.BLswCycIC.TabIndex = 573;
			this.BLswCycIC.Text = "stop";
			// 
			// BRswLIC
			// 
			this.BRswLIC.AutoSize = true;
			this.BRswLIC.Location = new global::System.Drawing.Point(54, 51);
			this.BRswLIC.Name = "BRswLIC";
			this.BRswLIC.Size = new global::System.Drawing.Size(21, 13);
			this.BRswLIC.TabIndex = 564;
			this.BRswLIC.Text = "ext";
			// 
			// BLswLIC
			// 
			this.BLswLIC.AutoSize = true;
			this.BLswLIC.Location = new global::System.Drawing.Point(4, 51);
			this.BLswLIC.Name = "BLswLIC";
			this.BLswLIC.Size = new global::System.Drawing.Size(19, 13);
			this.BLswLIC.TabIndex = 562;
			this.BLswLIC.Text = "ret";
			// 
			// BLJoyIC
			// 
			this.BLJoyIC.AutoSize = true;
			this.BLJoyIC.Location = new global::System.Drawing.Point(3, 154);
			this.BLJoyIC.Name = "BLJoyIC";
			this.BLJoyIC.Size = new global::System.Drawing.Size(22, 13);
			this.BLJoyIC.TabIndex = 548;
			this.BLJoyIC.Text = "rev";
			// 
			// BRJoyIC
			// 
			this.BRJoyIC.AutoSize = true;
			this.BRJoyIC.Location = new global::System.Drawing.Point(56, 154);
			this.BRJoyIC.Name = "BRJoyIC";
			this.BRJoyIC.Size = new global::System.Drawing.Size(24, 13);
			this.BRJoyIC.TabIndex = 546;
			this.BRJoyIC.Text = "fwd";
			// 
			// Label234
			// 
			this.Label234.AutoSize = true;
			this.Label234.Location = new global::System.Drawing.Point(1, 148);
			this.Label234.Name = "Label234";
			this.Label234.Size = new global::System.Drawing.Size(83, 13);
			this.Label234.TabIndex = 539;
			this.Label234.Text = "SYSTEM FAILT";
			// 
			// Label249
			// 
			this.Label249.AutoSize = true;
			this.Label249.Location = new global::System.Drawing.Point(21, 239);
			this.Label249.Name = "Label249";
			this.Label249.Size = new global::System.Drawing.Size(43, 13);
			this.Label249.TabIndex = 544;
			this.Label249.Text = "RESET";
			// 
			// Label251
			// 
			this.Label251.AutoSize = true;
			this.Label251.Enabled = false;
			this.Label251.Location = new global::System.Drawing.Point(15, 192);
			this.Label251.Name = "Label251";
			this.Label251.Size = new global::System.Drawing.Size(55, 13);
			this.Label251.TabIndex = 543;
			this.Label251.Text = "HEATING";
			// 
			// Label254
			// 
			this.Label254.AutoSize = true;
			this.Label254.Location = new global::System.Drawing.Point(21, 90);
			this.Label254.Name = "Label254";
			this.Label254.Size = new global::System.Drawing.Size(41, 13);
			this.Label254.TabIndex = 541;
			this.Label254.Text = "CYCLE";
			// 
			// Label260
			// 
			this.Label260.AutoSize = true;
			this.Label260.Location = new global::System.Drawing.Point(28, 29);
			this.Label260.Name = "Label260";
			this.Label260.Size = new global::System.Drawing.Size(29, 13);
			this.Label260.TabIndex = 536;
			this.Label260.Text = "ESD";
			// 
			// Label262
			// 
			this.Label262.AutoSize = true;
			this.Label262.Location = new global::System.Drawing.Point(28, 28);
			this.Label262.Name = "Label262";
			this.Label262.Size = new global::System.Drawing.Size(26, 13);
			this.Label262.TabIndex = 535;
			this.Label262.Text = "L2A";
			// 
			// Reset
			// 
			this.Reset.Location = new global::System.Drawing.Point(27, 257);
			this.Reset.Name = "Reset";
			this.Reset.Size = new global::System.Drawing.Size(30, 23);
			this.Reset.TabIndex = 619;
			this.Reset.UseVisualStyleBackColor = true;
			// 
			// ESD
			// 
			this.ESD.Appearance = global::System.Windows.Forms.Appearance.Button;
			this.ESD.AutoSize = true;
			this.ESD.BackColor = global::System.Drawing.Color.Maroon;
			this.ESD.ForeColor = global::System.Drawing.Color.White;
			this.ESD.Location = new global::System.Drawing.Point(23, 49);
			this.ESD.Name = "ESD";
			this.ESD.Size = new global::System.Drawing.Size(39, 23);
			this.ESD.TabIndex = 620;
			this.ESD.Text = "ESD";
			this.ESD.UseVisualStyleBackColor = false;
			// 
			// TestLamp
			// 
			this.TestLamp.Location = new global::System.Drawing.Point(27, 109);
			this.TestLamp.Name = "TestLamp";
			this.TestLamp.Size = new global::System.Drawing.Size(30, 23);
			this.TestLamp.TabIndex = 622;
			this.TestLamp.UseVisualStyleBackColor = true;
			// 
			// BRswIC
			// 
			this.BRswIC.AutoSize = true;
			this.BRswIC.Location = new global::System.Drawing.Point(54, 261);
			this.BRswIC.Name = "BRswIC";
			this.BRswIC.Size = new global::System.Drawing.Size(21, 13);
			this.BRswIC.TabIndex = 631;
			this.BRswIC.Text = "jog";
			// 
			// BCswIC
			// 
			this.BCswIC.AutoSize = true;
			this.BCswIC.Location = new global::System.Drawing.Point(28, 253);
			this.BCswIC.Name = "BCswIC";
			this.BCswIC.Size = new global::System.Drawing.Size(27, 13);
			this.BCswIC.TabIndex = 630;
			this.BCswIC.Text = "man";
			// 
			// BLswIC
			// 
			this.BLswIC.AutoSize = true;
			this.BLswIC.Location = new global::System.Drawing.Point(2, 261);
			this.BLswIC.Name = "BLswIC";
			this.BLswIC.Size = new global::System.Drawing.Size(28, 13);
			this.BLswIC.TabIndex = 629;
			this.BLswIC.Text = "auto";
			// 
			// BRswSIC
			// 
			this.BRswSIC.AutoSize = true;
			this.BRswSIC.Location = new global::System.Drawing.Point(50, 217);
			this.BRswSIC.Name = "BRswSIC";
			this.BRswSIC.Size = new global::System.Drawing.Size(27, 13);
			this.BRswSIC.TabIndex = 638;
			this.BRswSIC.Text = "high";
			// 
			// BLswSIC
			// 
			this.BLswSIC.AutoSize = true;
			this.BLswSIC.Location = new global::System.Drawing.Point(6, 217);
			this.BLswSIC.Name = "BLswSIC";
			this.BLswSIC.Size = new global::System.Drawing.Size(23, 13);
			this.BLswSIC.TabIndex = 637;
			this.BLswSIC.Text = "low";
			// 
			// Label25
			// 
			this.Label25.AutoSize = true;
			this.Label25.Location = new global::System.Drawing.Point(20, 191);
			this.Label25.Name = "Label25";
			this.Label25.Size = new global::System.Drawing.Size(43, 13);
			this.Label25.TabIndex = 634;
			this.Label25.Text = "SPEED";
			// 
			// BRswSB12
			// 
			this.BRswSB12.AutoSize = true;
			this.BRswSB12.Location = new global::System.Drawing.Point(47, 105);
			this.BRswSB12.Name = "BRswSB12";
			this.BRswSB12.Size = new global::System.Drawing.Size(21, 13);
			this.BRswSB12.TabIndex = 654;
			this.BRswSB12.Text = "jog";
			// 
			// BCswSB12
			// 
			this.BCswSB12.AutoSize = true;
			this.BCswSB12.Location = new global::System.Drawing.Point(22, 97);
			this.BCswSB12.Name = "BCswSB12";
			this.BCswSB12.Size = new global::System.Drawing.Size(27, 13);
			this.BCswSB12.TabIndex = 653;
			this.BCswSB12.Text = "man";
			// 
			// BLswSB12
			// 
			this.BLswSB12.AutoSize = true;
			this.BLswSB12.Location = new global::System.Drawing.Point(-1, 105);
			this.BLswSB12.Name = "BLswSB12";
			this.BLswSB12.Size = new global::System.Drawing.Size(28, 13);
			this.BLswSB12.TabIndex = 652;
			this.BLswSB12.Text = "auto";
			// 
			// BWswSB12
			// 
			this.BWswSB12.AutoSize = true;
			this.BWswSB12.Location = new global::System.Drawing.Point(47, 121);
			this.BWswSB12.Name = "BWswSB12";
			this.BWswSB12.Size = new global::System.Drawing.Size(32, 13);
			this.BWswSB12.TabIndex = 656;
			this.BWswSB12.Text = "warm";
			// 
			// BUJoySB12
			// 
			this.BUJoySB12.AutoSize = true;
			this.BUJoySB12.Location = new global::System.Drawing.Point(96, 83);
			this.BUJoySB12.Name = "BUJoySB12";
			this.BUJoySB12.Size = new global::System.Drawing.Size(19, 13);
			this.BUJoySB12.TabIndex = 679;
			this.BUJoySB12.Text = "up";
			// 
			// BLJoySB12
			// 
			this.BLJoySB12.AutoSize = true;
			this.BLJoySB12.Location = new global::System.Drawing.Point(69, 105);
			this.BLJoySB12.Name = "BLJoySB12";
			this.BLJoySB12.Size = new global::System.Drawing.Size(22, 13);
			this.BLJoySB12.TabIndex = 678;
			this.BLJoySB12.Text = "rev";
			// 
			// BDJoySB12
			// 
			this.BDJoySB12.AutoSize = true;
			this.BDJoySB12.Location = new global::System.Drawing.Point(89, 128);
			this.BDJoySB12.Name = "BDJoySB12";
			this.BDJoySB12.Size = new global::System.Drawing.Size(33, 13);
			this.BDJoySB12.TabIndex = 677;
			this.BDJoySB12.Text = "down";
			// 
			// Label63
			// 
			this.Label63.AutoSize = true;
			this.Label63.Location = new global::System.Drawing.Point(86, 29);
			this.Label63.Name = "Label63";
			this.Label63.Size = new global::System.Drawing.Size(39, 13);
			this.Label63.TabIndex = 684;
			this.Label63.Text = "HOME";
			// 
			// SB12_home
			// 
			this.SB12_home.BackColor = global::System.Drawing.Color.Green;
			this.SB12_home.Location = new global::System.Drawing.Point(90, 49);
			this.SB12_home.Name = "SB12_home";
			this.SB12_home.Size = new global::System.Drawing.Size(30, 23);
			this.SB12_home.TabIndex = 685;
			this.SB12_home.UseVisualStyleBackColor = false;
			// 
			// BRJoySB12
			// 
			this.BRJoySB12.AutoSize = true;
			this.BRJoySB12.Location = new global::System.Drawing.Point(119, 106);
			this.BRJoySB12.Name = "BRJoySB12";
			this.BRJoySB12.Size = new global::System.Drawing.Size(24, 13);
			this.BRJoySB12.TabIndex = 728;
			this.BRJoySB12.Text = "fwd";
			// 
			// BLJoyLC
			// 
			this.BLJoyLC.AutoSize = true;
			this.BLJoyLC.Location = new global::System.Drawing.Point(14, 106);
			this.BLJoyLC.Name = "BLJoyLC";
			this.BLJoyLC.Size = new global::System.Drawing.Size(22, 13);
			this.BLJoyLC.TabIndex = 732;
			this.BLJoyLC.Text = "rev";
			// 
			// BRJoyLC
			// 
			this.BRJoyLC.AutoSize = true;
			this.BRJoyLC.Location = new global::System.Drawing.Point(67, 106);
			this.BRJoyLC.Name = "BRJoyLC";
			this.BRJoyLC.Size = new global::System.Drawing.Size(24, 13);
			this.BRJoyLC.TabIndex = 738;
			this.BRJoyLC.Text = "fwd";
			// 
			// Label97
			// 
			this.Label97.AutoSize = true;
			this.Label97.Location = new global::System.Drawing.Point(18, 26);
			this.Label97.Name = "Label97";
			this.Label97.Size = new global::System.Drawing.Size(43, 13);
			this.Label97.TabIndex = 748;
			this.Label97.Text = "EC-J/M";
			// 
			// Button7
			// 
			this.Button7.Location = new global::System.Drawing.Point(22, 49);
			this.Button7.Name = "Button7";
			this.Button7.Size = new global::System.Drawing.Size(30, 23);
			this.Button7.TabIndex = 749;
			this.Button7.UseVisualStyleBackColor = true;
			// 
			// Label98
			// 
			this.Label98.AutoSize = true;
			this.Label98.Location = new global::System.Drawing.Point(80, 27);
			this.Label98.Name = "Label98";
			this.Label98.Size = new global::System.Drawing.Size(53, 13);
			this.Label98.TabIndex = 750;
			this.Label98.Text = "PL-3B H3";
			// 
			// Button8
			// 
			this.Button8.Location = new global::System.Drawing.Point(91, 49);
			this.Button8.Name = "Button8";
			this.Button8.Size = new global::System.Drawing.Size(30, 23);
			this.Button8.TabIndex = 751;
			this.Button8.UseVisualStyleBackColor = true;
			// 
			// Label100
			// 
			this.Label100.AutoSize = true;
			this.Label100.Location = new global::System.Drawing.Point(15, 86);
			this.Label100.Name = "Label100";
			this.Label100.Size = new global::System.Drawing.Size(53, 13);
			this.Label100.TabIndex = 752;
			this.Label100.Text = "PL-4A H6";
			// 
			// Button10
			// 
			this.Button10.Location = new global::System.Drawing.Point(24, 104);
			this.Button10.Name = "Button10";
			this.Button10.Size = new global::System.Drawing.Size(30, 23);
			this.Button10.TabIndex = 753;
			this.Button10.UseVisualStyleBackColor = true;
			// 
			// Label99
			// 
			this.Label99.AutoSize = true;
			this.Label99.Location = new global::System.Drawing.Point(82, 86);
			this.Label99.Name = "Label99";
			this.Label99.Size = new global::System.Drawing.Size(53, 13);
			this.Label99.TabIndex = 754;
			this.Label99.Text = "PL-2A H2";
			// 
			// Button9
			// 
			this.Button9.Location = new global::System.Drawing.Point(93, 103);
			this.Button9.Name = "Button9";
			this.Button9.Size = new global::System.Drawing.Size(30, 23);
			this.Button9.TabIndex = 755;
			this.Button9.UseVisualStyleBackColor = true;
			// 
			// Label104
			// 
			this.Label104.AutoSize = true;
			this.Label104.Location = new global::System.Drawing.Point(15, 140);
			this.Label104.Name = "Label104";
			this.Label104.Size = new global::System.Drawing.Size(53, 13);
			this.Label104.TabIndex = 756;
			this.Label104.Text = "PL-4B TC";
			// 
			// Button14
			// 
			this.Button14.Location = new global::System.Drawing.Point(24, 158);
			this.Button14.Name = "Button14";
			this.Button14.Size = new global::System.Drawing.Size(30, 23);
			this.Button14.TabIndex = 757;
			this.Button14.UseVisualStyleBackColor = true;
			// 
			// Label103
			// 
			this.Label103.AutoSize = true;
			this.Label103.Location = new global::System.Drawing.Point(82, 140);
			this.Label103.Name = "Label103";
			this.Label103.Size = new global::System.Drawing.Size(53, 13);
			this.Label103.TabIndex = 758;
			this.Label103.Text = "PL-2B H1";
			// 
			// Button13
			// 
			this.Button13.Location = new global::System.Drawing.Point(93, 157);
			this.Button13.Name = "Button13";
			this.Button13.Size = new global::System.Drawing.Size(30, 23);
			this.Button13.TabIndex = 759;
			this.Button13.UseVisualStyleBackColor = true;
			// 
			// Label102
			// 
			this.Label102.AutoSize = true;
			this.Label102.Location = new global::System.Drawing.Point(15, 194);
			this.Label102.Name = "Label102";
			this.Label102.Size = new global::System.Drawing.Size(53, 13);
			this.Label102.TabIndex = 760;
			this.Label102.Text = "PL-4B H5";
			// 
			// Button12
			// 
			this.Button12.Location = new global::System.Drawing.Point(24, 212);
			this.Button12.Name = "Button12";
			this.Button12.Size = new global::System.Drawing.Size(30, 23);
			this.Button12.TabIndex = 761;
			this.Button12.UseVisualStyleBackColor = true;
			// 
			// Label101
			// 
			this.Label101.AutoSize = true;
			this.Label101.Location = new global::System.Drawing.Point(87, 193);
			this.Label101.Name = "Label101";
			this.Label101.Size = new global::System.Drawing.Size(43, 13);
			this.Label101.TabIndex = 762;
			this.Label101.Text = "PL-1AB";
			// 
			// Button11
			// 
			this.Button11.Location = new global::System.Drawing.Point(93, 211);
			this.Button11.Name = "Button11";
			this.Button11.Size = new global::System.Drawing.Size(30, 23);
			this.Button11.TabIndex = 763;
			this.Button11.UseVisualStyleBackColor = true;
			// 
			// Label105
			// 
			this.Label105.AutoSize = true;
			this.Label105.Location = new global::System.Drawing.Point(15, 244);
			this.Label105.Name = "Label105";
			this.Label105.Size = new global::System.Drawing.Size(53, 13);
			this.Label105.TabIndex = 764;
			this.Label105.Text = "PL-3A H4";
			// 
			// Button15
			// 
			this.Button15.Location = new global::System.Drawing.Point(24, 262);
			this.Button15.Name = "Button15";
			this.Button15.Size = new global::System.Drawing.Size(30, 23);
			this.Button15.TabIndex = 765;
			this.Button15.UseVisualStyleBackColor = true;
			// 
			// BRswLC
			// 
			this.BRswLC.AutoSize = true;
			this.BRswLC.Location = new global::System.Drawing.Point(67, 168);
			this.BRswLC.Name = "BRswLC";
			this.BRswLC.Size = new global::System.Drawing.Size(21, 13);
			this.BRswLC.TabIndex = 777;
			this.BRswLC.Text = "jog";
			// 
			// BLswLC
			// 
			this.BLswLC.AutoSize = true;
			this.BLswLC.Location = new global::System.Drawing.Point(15, 168);
			this.BLswLC.Name = "BLswLC";
			this.BLswLC.Size = new global::System.Drawing.Size(28, 13);
			this.BLswLC.TabIndex = 775;
			this.BLswLC.Text = "auto";
			// 
			// BCswLC
			// 
			this.BCswLC.AutoSize = true;
			this.BCswLC.Location = new global::System.Drawing.Point(38, 157);
			this.BCswLC.Name = "BCswLC";
			this.BCswLC.Size = new global::System.Drawing.Size(27, 13);
			this.BCswLC.TabIndex = 780;
			this.BCswLC.Text = "man";
			// 
			// Label122
			// 
			this.Label122.AutoSize = true;
			this.Label122.Location = new global::System.Drawing.Point(32, 150);
			this.Label122.Name = "Label122";
			this.Label122.Size = new global::System.Drawing.Size(77, 13);
			this.Label122.TabIndex = 789;
			this.Label122.Text = "START/STOP";
			// 
			// SB12_start
			// 
			this.SB12_start.BackColor = global::System.Drawing.Color.Green;
			this.SB12_start.Location = new global::System.Drawing.Point(20, 168);
			this.SB12_start.Name = "SB12_start";
			this.SB12_start.Size = new global::System.Drawing.Size(30, 23);
			this.SB12_start.TabIndex = 790;
			this.SB12_start.UseVisualStyleBackColor = false;
			// 
			// SB12_stop
			// 
			this.SB12_stop.BackColor = global::System.Drawing.Color.FromArgb(((int)(((byte)(128)))), ((int)(((byte)(64)))), ((int)(((byte)(64)))));
			this.SB12_stop.Location = new global::System.Drawing.Point(90, 168);
			this.SB12_stop.Name = "SB12_stop";
			this.SB12_stop.Size = new global::System.Drawing.Size(30, 23);
			this.SB12_stop.TabIndex = 792;
			this.SB12_stop.UseVisualStyleBackColor = false;
			// 
			// BRswCycSB12
			// 
			this.BRswCycSB12.AutoSize = true;
			this.BRswCycSB12.Location = new global::System.Drawing.Point(47, 47);
			this.BRswCycSB12.Name = "BRswCycSB12";
			this.BRswCycSB12.Size = new global::System.Drawing.Size(22, 13);
			this.BRswCycSB12.TabIndex = 796;
			this.BRswCycSB12.Text = "run";
			// 
			// BLswCycSB12
			// 
			this.BLswCycSB12.AutoSize = true;
			this.BLswCycSB12.Location = new global::System.Drawing.Point(0, 47);
			this.BLswCycSB12.Name = "BLswCycSB12";
			this.BLswCycSB12.Size = new global::System.Drawing.Size(27, 13);
			this.BLswCycSB12.TabIndex = 795;
			this.BLswCycSB12.Text = "stop";
			// 
			// Label131
			// 
			this.Label131.AutoSize = true;
			this.Label131.Location = new global::System.Drawing.Point(13, 7);
			this.Label131.Name = "Label131";
			this.Label131.Size = new global::System.Drawing.Size(58, 13);
			this.Label131.TabIndex = 806;
			this.Label131.Text = "GENERAL";
			// 
			// Label130
			// 
			this.Label130.AutoSize = true;
			this.Label130.Location = new global::System.Drawing.Point(11, 7);
			this.Label130.Name = "Label130";
			this.Label130.Size = new global::System.Drawing.Size(61, 13);
			this.Label130.TabIndex = 805;
			this.Label130.Text = "INC.CONV.";
			// 
			// Label85
			// 
			this.Label85.AutoSize = true;
			this.Label85.Location = new global::System.Drawing.Point(1, 8);
			this.Label85.Name = "Label85";
			this.Label85.Size = new global::System.Drawing.Size(99, 13);
			this.Label85.TabIndex = 817;
			this.Label85.Text = "PIPE LOAD.CONV.";
			// 
			// Label82
			// 
			this.Label82.AutoSize = true;
			this.Label82.Enabled = false;
			this.Label82.Location = new global::System.Drawing.Point(51, 7);
			this.Label82.Name = "Label82";
			this.Label82.Size = new global::System.Drawing.Size(44, 13);
			this.Label82.TabIndex = 820;
			this.Label82.Text = "HATCH";
			// 
			// Panel1
			// 
			this.Panel1.Controls.Add(this.Label45);
			this.Panel1.Controls.Add(this.Label37);
			this.Panel1.Controls.Add(this.Label60);
			this.Panel1.Controls.Add(this.Label59);
			this.Panel1.Controls.Add(this.Label56);
			this.Panel1.Controls.Add(this.Label55);
			this.Panel1.Controls.Add(this.Label54);
			this.Panel1.Controls.Add(this.Panel25);
			this.Panel1.Controls.Add(this.Label50);
			this.Panel1.Controls.Add(this.Panel24);
			this.Panel1.Controls.Add(this.Label51);
			this.Panel1.Controls.Add(this.Panel23);
			this.Panel1.Controls.Add(this.Label52);
			this.Panel1.Controls.Add(this.Panel22);
			this.Panel1.Controls.Add(this.Label53);
			this.Panel1.Controls.Add(this.Panel21);
			this.Panel1.Controls.Add(this.Panel20);
			this.Panel1.Controls.Add(this.Panel28);
			this.Panel1.Controls.Add(this.Panel19);
			this.Panel1.Controls.Add(this.Panel29);
			this.Panel1.Controls.Add(this.Panel11);
			this.Panel1.Controls.Add(this.Label43);
			this.Panel1.Controls.Add(this.Panel10);
			this.Panel1.Controls.Add(this.Label42);
			this.Panel1.Controls.Add(this.Panel6);
			this.Panel1.Controls.Add(this.Label40);
			this.Panel1.Controls.Add(this.Panel9);
			this.Panel1.Controls.Add(this.Label33);
			this.Panel1.Controls.Add(this.Panel4);
			this.Panel1.Controls.Add(this.Label30);
			this.Panel1.Controls.Add(this.Panel8);
			this.Panel1.Controls.Add(this.Label31);
			this.Panel1.Controls.Add(this.Panel5);
			this.Panel1.Controls.Add(this.Label27);
			this.Panel1.Controls.Add(this.Panel7);
			this.Panel1.Controls.Add(this.Label28);
			this.Panel1.Controls.Add(this.Panel12);
			this.Panel1.Controls.Add(this.Label18);
			this.Panel1.Controls.Add(this.Panel17);
			this.Panel1.Controls.Add(this.Label20);
			this.Panel1.Controls.Add(this.Panel3);
			this.Panel1.Controls.Add(this.Label16);
			this.Panel1.Controls.Add(this.Panel13);
			this.Panel1.Controls.Add(this.Label8);
			this.Panel1.Controls.Add(this.Panel16);
			this.Panel1.Controls.Add(this.Panel26);
			this.Panel1.Controls.Add(this.Panel14);
			this.Panel1.Controls.Add(this.Panel27);
			this.Panel1.Controls.Add(this.Panel15);
			this.Panel1.Controls.Add(this.Panel18);
			this.Panel1.Dock = global::System.Windows.Forms.DockStyle.Fill;
			this.Panel1.Location = new global::System.Drawing.Point(0, 0);
			this.Panel1.Name = "Panel1";
			this.Panel1.Size = new global::System.Drawing.Size(879, 481);
			this.Panel1.TabIndex = 0;
			// 
			// Label56
			// 
			this.Label56.AutoSize = true;
			this.Label56.Location = new global::System.Drawing.Point(226, 400);
			this.Label56.Name = "Label56";
			this.Label56.Size = new global::System.Drawing.Size(20, 13);
			this.Label56.TabIndex = 826;
			this.Label56.Text = "2A";
			// 
			// Label55
			// 
			this.Label55.AutoSize = true;
			this.Label55.Location = new global::System.Drawing.Point(371, 287);
			this.Label55.Name = "Label55";
			this.Label55.Size = new global::System.Drawing.Size(79, 13);
			this.Label55.TabIndex = 825;
			this.Label55.Text = "1DA : 12-14-15";
			// 
			// Panel25
			// 
			this.Panel25.BackColor = global::System.Drawing.Color.White;
			this.Panel25.BorderStyle = global::System.Windows.Forms.BorderStyle.FixedSingle;
			this.Panel25.Controls.Add(this.Label97);
			this.Panel25.Controls.Add(this.Button7);
			this.Panel25.Controls.Add(this.Label98);
			this.Panel25.Controls.Add(this.Button8);
			this.Panel25.Controls.Add(this.Label100);
			this.Panel25.Controls.Add(this.Button10);
			this.Panel25.Controls.Add(this.Label82);
			this.Panel25.Controls.Add(this.Label99);
			this.Panel25.Controls.Add(this.Button9);
			this.Panel25.Controls.Add(this.Button15);
			this.Panel25.Controls.Add(this.Label104);
			this.Panel25.Controls.Add(this.Label105);
			this.Panel25.Controls.Add(this.Button14);
			this.Panel25.Controls.Add(this.Button11);
			this.Panel25.Controls.Add(this.Label103);
			this.Panel25.Controls.Add(this.Label101);
			this.Panel25.Controls.Add(this.Button13);
			this.Panel25.Controls.Add(this.Button12);
			this.Panel25.Controls.Add(this.Label102);
			this.Panel25.Location = new global::System.Drawing.Point(728, 3);
			this.Panel25.Name = "Panel25";
			this.Panel25.Size = new global::System.Drawing.Size(147, 293);
			this.Panel25.TabIndex = 824;
			// 
			// Panel24
			// 
			this.Panel24.BackColor = global::System.Drawing.Color.White;
			this.Panel24.BorderStyle = global::System.Windows.Forms.BorderStyle.FixedSingle;
			this.Panel24.Controls.Add(this.Label131);
			this.Panel24.Controls.Add(this.Label177);
			this.Panel24.Controls.Add(this.Label234);
			this.Panel24.Controls.Add(this.Label249);
			this.Panel24.Controls.Add(this.Label251);
			this.Panel24.Controls.Add(this.Label260);
			this.Panel24.Controls.Add(this.LampFaultOn);
			this.Panel24.Controls.Add(this.LampHeatingOn);
			this.Panel24.Controls.Add(this.Reset);
			this.Panel24.Controls.Add(this.ESD);
			this.Panel24.Controls.Add(this.TestLamp);
			this.Panel24.Controls.Add(this.LampFaultOff);
			this.Panel24.Controls.Add(this.LampHeatingOff);
			this.Panel24.Location = new global::System.Drawing.Point(0, 3);
			this.Panel24.Name = "Panel24";
			this.Panel24.Size = new global::System.Drawing.Size(86, 293);
			this.Panel24.TabIndex = 811;
			// 
			// LampFaultOn
			// 
			this.LampFaultOn.Image = global::GardeRa.My.Resources.Resources.ledR_on;
			this.LampFaultOn.Location = new global::System.Drawing.Point(32, 166);
			this.LampFaultOn.Name = "LampFaultOn";
			this.LampFaultOn.Size = new global::System.Drawing.Size(21, 21);
			this.LampFaultOn.TabIndex = 615;
			this.LampFaultOn.TabStop = false;
			this.LampFaultOn.Visible = false;
			// 
			// LampHeatingOn
			// 
			this.LampHeatingOn.Image = global::GardeRa.My.Resources.Resources.ledY_on;
			this.LampHeatingOn.Location = new global::System.Drawing.Point(32, 212);
			this.LampHeatingOn.Name = "LampHeatingOn";
			this.LampHeatingOn.Size = new global::System.Drawing.Size(21, 21);
			this.LampHeatingOn.TabIndex = 616;
			this.LampHeatingOn.TabStop = false;
			// 
			// LampFaultOff
			// 
			this.LampFaultOff.Image = global::GardeRa.My.Resources.Resources.ledR_off;
			this.LampFaultOff.Location = new global::System.Drawing.Point(32, 166);
			this.LampFaultOff.Name = "LampFaultOff";
			this.LampFaultOff.Size = new global::System.Drawing.Size(21, 21);
			this.LampFaultOff.TabIndex = 623;
			this.LampFaultOff.TabStop = false;
			// 
			// LampHeatingOff
			// 
			this.LampHeatingOff.Image = global::GardeRa.My.Resources.Resources.ledY_off;
			this.LampHeatingOff.Location = new global::System.Drawing.Point(32, 212);
			this.LampHeatingOff.Name = "LampHeatingOff";
			this.LampHeatingOff.Size = new global::System.Drawing.Size(21, 21);
			this.LampHeatingOff.TabIndex = 624;
			this.LampHeatingOff.TabStop = false;
			// 
			// Panel23
			// 
			this.Panel23.BackColor = global::System.Drawing.Color.White;
			this.Panel23.BorderStyle = global::System.Windows.Forms.BorderStyle.FixedSingle;
			this.Panel23.Controls.Add(this.swSIC_C);
			this.Panel23.Controls.Add(this.BCswSIC);
			this.Panel23.Controls.Add(this.Label130);
			this.Panel23.Controls.Add(this.BRswCycIC);
			this.Panel23.Controls.Add(this.BLswCycIC);
			this.Panel23.Controls.Add(this.BRswLIC);
			this.Panel23.Controls.Add(this.BLswLIC);
			this.Panel23.Controls.Add(this.BLJoyIC);
			this.Panel23.Controls.Add(this.BRJoyIC);
			this.Panel23.Controls.Add(this.Label254);
			this.Panel23.Controls.Add(this.Label262);
			this.Panel23.Controls.Add(this.swCycIC_L);
			this.Panel23.Controls.Add(this.swCycIC_R);
			this.Panel23.Controls.Add(this.swLIC_L);
			this.Panel23.Controls.Add(this.swLIC_R);
			this.Panel23.Controls.Add(this.JoyIC_R);
			this.Panel23.Controls.Add(this.JoyIC_L);
			this.Panel23.Controls.Add(this.JoyIC_C);
			this.Panel23.Controls.Add(this.BRswIC);
			this.Panel23.Controls.Add(this.BCswIC);
			this.Panel23.Controls.Add(this.BLswIC);
			this.Panel23.Controls.Add(this.swSIC_R);
			this.Panel23.Controls.Add(this.swSIC_L);
			this.Panel23.Controls.Add(this.Label25);
			this.Panel23.Controls.Add(this.swIC_L);
			this.Panel23.Controls.Add(this.BLswSIC);
			this.Panel23.Controls.Add(this.swIC_C);
			this.Panel23.Controls.Add(this.BRswSIC);
			this.Panel23.Controls.Add(this.swIC_R);
			this.Panel23.Location = new global::System.Drawing.Point(89, 3);
			this.Panel23.Name = "Panel23";
			this.Panel23.Size = new global::System.Drawing.Size(87, 293);
			this.Panel23.TabIndex = 811;
			// 
			// swSIC_C
			// 
			this.swSIC_C.Image = global::GardeRa.My.Resources.Resources.sch_C;
			this.swSIC_C.InitialImage = ((global::System.Drawing.Image)(resources.GetObject("swSIC_C.InitialImage")));
			this.swSIC_C.Location = new global::System.Drawing.Point(33, 227);
			this.swSIC_C.Name = "swSIC_C";
			this.swSIC_C.Size = new global::System.Drawing.Size(16, 16);
			this.swSIC_C.TabIndex = 811;
			this.swSIC_C.TabStop = false;
			// 
			// BCswSIC
			// 
			this.BCswSIC.AutoSize = true;
			this.BCswSIC.Location = new global::System.Drawing.Point(20, 206);
			this.BCswSIC.Name = "BCswSIC";
			this.BCswSIC.Size = new global::System.Drawing.Size(43, 13);
			this.BCswSIC.TabIndex = 806;
			this.BCswSIC.Text = "medium";
			// 
			// swCycIC_L
			// 
			this.swCycIC_L.Image = global::GardeRa.My.Resources.Resources.sch_L;
			this.swCycIC_L.InitialImage = ((global::System.Drawing.Image)(resources.GetObject("swCycIC_L.InitialImage")));
			this.swCycIC_L.Location = new global::System.Drawing.Point(33, 115);
			this.swCycIC_L.Name = "swCycIC_L";
			this.swCycIC_L.Size = new global::System.Drawing.Size(16, 16);
			this.swCycIC_L.TabIndex = 572;
			this.swCycIC_L.TabStop = false;
			// 
			// swCycIC_R
			// 
			this.swCycIC_R.Image = global::GardeRa.My.Resources.Resources.sch_R;
			this.swCycIC_R.InitialImage = ((global::System.Drawing.Image)(resources.GetObject("swCycIC_R.InitialImage")));
			this.swCycIC_R.Location = new global::System.Drawing.Point(33, 115);
			this.swCycIC_R.Name = "swCycIC_R";
			this.swCycIC_R.Size = new global::System.Drawing.Size(16, 16);
			this.swCycIC_R.TabIndex = 571;
			this.swCycIC_R.TabStop = false;
			// 
			// swLIC_L
			// 
			this.swLIC_L.Image = global::GardeRa.My.Resources.Resources.sch_L;
			this.swLIC_L.InitialImage = ((global::System.Drawing.Image)(resources.GetObject("swLIC_L.InitialImage")));
			this.swLIC_L.Location = new global::System.Drawing.Point(33, 58);
			this.swLIC_L.Name = "swLIC_L";
			this.swLIC_L.Size = new global::System.Drawing.Size(16, 16);
			this.swLIC_L.TabIndex = 561;
			this.swLIC_L.TabStop = false;
			// 
			// swLIC_R
			// 
			this.swLIC_R.Image = global::GardeRa.My.Resources.Resources.sch_R;
			this.swLIC_R.InitialImage = ((global::System.Drawing.Image)(resources.GetObject("swLIC_R.InitialImage")));
			this.swLIC_R.Location = new global::System.Drawing.Point(33, 58);
			this.swLIC_R.Name = "swLIC_R";
			this.swLIC_R.Size = new global::System.Drawing.Size(16, 16);
			this.swLIC_R.TabIndex = 559;
			this.swLIC_R.TabStop = false;
			// 
			// JoyIC_R
			// 
			this.JoyIC_R.Image = global::GardeRa.My.Resources.Resources.joi_R;
			this.JoyIC_R.InitialImage = ((global::System.Drawing.Image)(resources.GetObject("JoyIC_R.InitialImage")));
			this.JoyIC_R.Location = new global::System.Drawing.Point(27, 148);
			this.JoyIC_R.Name = "JoyIC_R";
			this.JoyIC_R.Size = new global::System.Drawing.Size(28, 28);
			this.JoyIC_R.TabIndex = 552;
			this.JoyIC_R.TabStop = false;
			this.JoyIC_R.Visible = false;
			// 
			// JoyIC_L
			// 
			this.JoyIC_L.Image = global::GardeRa.My.Resources.Resources.joi_L;
			this.JoyIC_L.InitialImage = ((global::System.Drawing.Image)(resources.GetObject("JoyIC_L.InitialImage")));
			this.JoyIC_L.Location = new global::System.Drawing.Point(27, 148);
			this.JoyIC_L.Name = "JoyIC_L";
			this.JoyIC_L.Size = new global::System.Drawing.Size(28, 28);
			this.JoyIC_L.TabIndex = 550;
			this.JoyIC_L.TabStop = false;
			this.JoyIC_L.Visible = false;
			// 
			// JoyIC_C
			// 
			this.JoyIC_C.Image = global::GardeRa.My.Resources.Resources.joi_C;
			this.JoyIC_C.InitialImage = ((global::System.Drawing.Image)(resources.GetObject("JoyIC_C.InitialImage")));
			this.JoyIC_C.Location = new global::System.Drawing.Point(27, 148);
			this.JoyIC_C.Name = "JoyIC_C";
			this.JoyIC_C.Size = new global::System.Drawing.Size(28, 28);
			this.JoyIC_C.TabIndex = 545;
			this.JoyIC_C.TabStop = false;
			// 
			// swSIC_R
			// 
			this.swSIC_R.Image = global::GardeRa.My.Resources.Resources.sch_R;
			this.swSIC_R.InitialImage = ((global::System.Drawing.Image)(resources.GetObject("swSIC_R.InitialImage")));
			this.swSIC_R.Location = new global::System.Drawing.Point(33, 227);
			this.swSIC_R.Name = "swSIC_R";
			this.swSIC_R.Size = new global::System.Drawing.Size(16, 16);
			this.swSIC_R.TabIndex = 635;
			this.swSIC_R.TabStop = false;
			// 
			// swSIC_L
			// 
			this.swSIC_L.Image = global::GardeRa.My.Resources.Resources.sch_L;
			this.swSIC_L.InitialImage = ((global::System.Drawing.Image)(resources.GetObject("swSIC_L.InitialImage")));
			this.swSIC_L.Location = new global::System.Drawing.Point(33, 227);
			this.swSIC_L.Name = "swSIC_L";
			this.swSIC_L.Size = new global::System.Drawing.Size(16, 16);
			this.swSIC_L.TabIndex = 636;
			this.swSIC_L.TabStop = false;
			// 
			// swIC_L
			// 
			this.swIC_L.Image = global::GardeRa.My.Resources.Resources.sch_L;
			this.swIC_L.InitialImage = ((global::System.Drawing.Image)(resources.GetObject("swIC_L.InitialImage")));
			this.swIC_L.Location = new global::System.Drawing.Point(33, 268);
			this.swIC_L.Name = "swIC_L";
			this.swIC_L.Size = new global::System.Drawing.Size(16, 16);
			this.swIC_L.TabIndex = 628;
			this.swIC_L.TabStop = false;
			// 
			// swIC_C
			// 
			this.swIC_C.Image = global::GardeRa.My.Resources.Resources.sch_C;
			this.swIC_C.InitialImage = ((global::System.Drawing.Image)(resources.GetObject("swIC_C.InitialImage")));
			this.swIC_C.Location = new global::System.Drawing.Point(33, 268);
			this.swIC_C.Name = "swIC_C";
			this.swIC_C.Size = new global::System.Drawing.Size(16, 16);
			this.swIC_C.TabIndex = 627;
			this.swIC_C.TabStop = false;
			// 
			// swIC_R
			// 
			this.swIC_R.Image = global::GardeRa.My.Resources.Resources.sch_R;
			this.swIC_R.InitialImage = ((global::System.Drawing.Image)(resources.GetObject("swIC_R.InitialImage")));
			this.swIC_R.Location = new global::System.Drawing.Point(33, 268);
			this.swIC_R.Name = "swIC_R";
			this.swIC_R.Size = new global::System.Drawing.Size(16, 16);
			this.swIC_R.TabIndex = 626;
			this.swIC_R.TabStop = false;
			// 
			// Panel22
			// 
			this.Panel22.BackColor = global::System.Drawing.Color.White;
			this.Panel22.BorderStyle = global::System.Windows.Forms.BorderStyle.FixedSingle;
			this.Panel22.Controls.Add(this.Label85);
			this.Panel22.Controls.Add(this.swCycLC_R);
			this.Panel22.Controls.Add(this.swCycLC_L);
			this.Panel22.Controls.Add(this.BLJoyLC);
			this.Panel22.Controls.Add(this.swLC_C);
			this.Panel22.Controls.Add(this.BLswCycLC);
			this.Panel22.Controls.Add(this.BRswCycLC);
			this.Panel22.Controls.Add(this.JoyLC_R);
			this.Panel22.Controls.Add(this.JoyLC_L);
			this.Panel22.Controls.Add(this.JoyLC_C);
			this.Panel22.Controls.Add(this.BRJoyLC);
			this.Panel22.Controls.Add(this.BCswLC);
			this.Panel22.Controls.Add(this.swLC_R);
			this.Panel22.Controls.Add(this.swLC_L);
			this.Panel22.Controls.Add(this.BLswLC);
			this.Panel22.Controls.Add(this.BRswLC);
			this.Panel22.Location = new global::System.Drawing.Point(622, 3);
			this.Panel22.Name = "Panel22";
			this.Panel22.Size = new global::System.Drawing.Size(101, 210);
			this.Panel22.TabIndex = 823;
			// 
			// swCycLC_R
			// 
			this.swCycLC_R.Image = global::GardeRa.My.Resources.Resources.sch_R;
			this.swCycLC_R.InitialImage = ((global::System.Drawing.Image)(resources.GetObject("swCycLC_R.InitialImage")));
			this.swCycLC_R.Location = new global::System.Drawing.Point(43, 57);
			this.swCycLC_R.Name = "swCycLC_R";
			this.swCycLC_R.Size = new global::System.Drawing.Size(16, 16);
			this.swCycLC_R.TabIndex = 813;
			this.swCycLC_R.TabStop = false;
			// 
			// swCycLC_L
			// 
			this.swCycLC_L.Image = global::GardeRa.My.Resources.Resources.sch_L;
			this.swCycLC_L.InitialImage = ((global::System.Drawing.Image)(resources.GetObject("swCycLC_L.InitialImage")));
			this.swCycLC_L.Location = new global::System.Drawing.Point(43, 57);
			this.swCycLC_L.Name = "swCycLC_L";
			this.swCycLC_L.Size = new global::System.Drawing.Size(16, 16);
			this.swCycLC_L.TabIndex = 814;
			this.swCycLC_L.TabStop = false;
			// 
			// swLC_C
			// 
			this.swLC_C.Image = global::GardeRa.My.Resources.Resources.sch_C;
			this.swLC_C.InitialImage = ((global::System.Drawing.Image)(resources.GetObject("swLC_C.InitialImage")));
			this.swLC_C.Location = new global::System.Drawing.Point(43, 173);
			this.swLC_C.Name = "swLC_C";
			this.swLC_C.Size = new global::System.Drawing.Size(16, 16);
			this.swLC_C.TabIndex = 773;
			this.swLC_C.TabStop = false;
			// 
			// BLswCycLC
			// 
			this.BLswCycLC.AutoSize = true;
			this.BLswCycLC.Location = new global::System.Drawing.Point(16, 47);
			this.BLswCycLC.Name = "BLswCycLC";
			this.BLswCycLC.Size = new global::System.Drawing.Size(27, 13);
			this.BLswCycLC.TabIndex = 815;
			this.BLswCycLC.Text = "stop";
			// 
			// BRswCycLC
			// 
			this.BRswCycLC.AutoSize = true;
			this.BRswCycLC.Location = new global::System.Drawing.Point(63, 47);
			this.BRswCycLC.Name = "BRswCycLC";
			this.BRswCycLC.Size = new global::System.Drawing.Size(22, 13);
			this.BRswCycLC.TabIndex = 816;
			this.BRswCycLC.Text = "run";
			// 
			// JoyLC_R
			// 
			this.JoyLC_R.Image = global::GardeRa.My.Resources.Resources.joi_R;
			this.JoyLC_R.InitialImage = ((global::System.Drawing.Image)(resources.GetObject("JoyLC_R.InitialImage")));
			this.JoyLC_R.Location = new global::System.Drawing.Point(37, 100);
			this.JoyLC_R.Name = "JoyLC_R";
			this.JoyLC_R.Size = new global::System.Drawing.Size(28, 28);
			this.JoyLC_R.TabIndex = 736;
			this.JoyLC_R.TabStop = false;
			this.JoyLC_R.Visible = false;
			// 
			// JoyLC_L
			// 
			this.JoyLC_L.Image = global::GardeRa.My.Resources.Resources.joi_L;
			this.JoyLC_L.InitialImage = ((global::System.Drawing.Image)(resources.GetObject("JoyLC_L.InitialImage")));
			this.JoyLC_L.Location = new global::System.Drawing.Point(37, 100);
			this.JoyLC_L.Name = "JoyLC_L";
			this.JoyLC_L.Size = new global::System.Drawing.Size(28, 28);
			this.JoyLC_L.TabIndex = 734;
			this.JoyLC_L.TabStop = false;
			this.JoyLC_L.Visible = false;
			// 
			// JoyLC_C
			// 
			this.JoyLC_C.Image = global::GardeRa.My.Resources.Resources.joi_C;
			this.JoyLC_C.InitialImage = ((global::System.Drawing.Image)(resources.GetObject("JoyLC_C.InitialImage")));
			this.JoyLC_C.Location = new global::System.Drawing.Point(37, 100);
			this.JoyLC_C.Name = "JoyLC_C";
			this.JoyLC_C.Size = new global::System.Drawing.Size(28, 28);
			this.JoyLC_C.TabIndex = 729;
			this.JoyLC_C.TabStop = false;
			// 
			// swLC_R
			// 
			this.swLC_R.Image = global::GardeRa.My.Resources.Resources.sch_R;
			this.swLC_R.InitialImage = ((global::System.Drawing.Image)(resources.GetObject("swLC_R.InitialImage")));
			this.swLC_R.Location = new global::System.Drawing.Point(43, 173);
			this.swLC_R.Name = "swLC_R";
			this.swLC_R.Size = new global::System.Drawing.Size(16, 16);
			this.swLC_R.TabIndex = 772;
			this.swLC_R.TabStop = false;
			// 
			// swLC_L
			// 
			this.swLC_L.Image = global::GardeRa.My.Resources.Resources.sch_L;
			this.swLC_L.InitialImage = ((global::System.Drawing.Image)(resources.GetObject("swLC_L.InitialImage")));
			this.swLC_L.Location = new global::System.Drawing.Point(43, 173);
			this.swLC_L.Name = "swLC_L";
			this.swLC_L.Size = new global::System.Drawing.Size(16, 16);
			this.swLC_L.TabIndex = 774;
			this.swLC_L.TabStop = false;
			// 
			// Panel21
			// 
			this.Panel21.BackColor = global::System.Drawing.Color.White;
			this.Panel21.BorderStyle = global::System.Windows.Forms.BorderStyle.FixedSingle;
			this.Panel21.Controls.Add(this.Label70);
			this.Panel21.Controls.Add(this.BRswPS12);
			this.Panel21.Controls.Add(this.BCswPS12);
			this.Panel21.Controls.Add(this.BLswPS12);
			this.Panel21.Controls.Add(this.swPS12_W);
			this.Panel21.Controls.Add(this.BWswPS12);
			this.Panel21.Controls.Add(this.swPS12_L);
			this.Panel21.Controls.Add(this.swCycPS12_R);
			this.Panel21.Controls.Add(this.swPS12_C);
			this.Panel21.Controls.Add(this.swCycPS12_L);
			this.Panel21.Controls.Add(this.swPS12_R);
			this.Panel21.Controls.Add(this.BLswCycPS12);
			this.Panel21.Controls.Add(this.BUJoyPS12);
			this.Panel21.Controls.Add(this.BRswCycPS12);
			this.Panel21.Controls.Add(this.BLJoyPS12);
			this.Panel21.Controls.Add(this.PS12_stop);
			this.Panel21.Controls.Add(this.BDJoyPS12);
			this.Panel21.Controls.Add(this.PS12_start);
			this.Panel21.Controls.Add(this.JoyPS12_U);
			this.Panel21.Controls.Add(this.Label109);
			this.Panel21.Controls.Add(this.JoyPS12_R);
			this.Panel21.Controls.Add(this.JoyPS12_D);
			this.Panel21.Controls.Add(this.JoyPS12_L);
			this.Panel21.Controls.Add(this.JoyPS12_C);
			this.Panel21.Controls.Add(this.Label117);
			this.Panel21.Controls.Add(this.PS12_home);
			this.Panel21.Controls.Add(this.BRJoyPS12);
			this.Panel21.Location = new global::System.Drawing.Point(475, 3);
			this.Panel21.Name = "Panel21";
			this.Panel21.Size = new global::System.Drawing.Size(143, 210);
			this.Panel21.TabIndex = 822;
			// 
			// Label70
			// 
			this.Label70.AutoSize = true;
			this.Label70.Location = new global::System.Drawing.Point(36, 7);
			this.Label70.Name = "Label70";
			this.Label70.Size = new global::System.Drawing.Size(68, 13);
			this.Label70.TabIndex = 810;
			this.Label70.Text = "CARS PS 12";
			// 
			// BRswPS12
			// 
			this.BRswPS12.AutoSize = true;
			this.BRswPS12.Location = new global::System.Drawing.Point(47, 105);
			this.BRswPS12.Name = "BRswPS12";
			this.BRswPS12.Size = new global::System.Drawing.Size(21, 13);
			this.BRswPS12.TabIndex = 654;
			this.BRswPS12.Text = "jog";
			// 
			// BCswPS12
			// 
			this.BCswPS12.AutoSize = true;
			this.BCswPS12.Location = new global::System.Drawing.Point(22, 97);
			this.BCswPS12.Name = "BCswPS12";
			this.BCswPS12.Size = new global::System.Drawing.Size(27, 13);
			this.BCswPS12.TabIndex = 653;
			this.BCswPS12.Text = "man";
			// 
			// BLswPS12
			// 
			this.BLswPS12.AutoSize = true;
			this.BLswPS12.Location = new global::System.Drawing.Point(-1, 105);
			this.BLswPS12.Name = "BLswPS12";
			this.BLswPS12.Size = new global::System.Drawing.Size(28, 13);
			this.BLswPS12.TabIndex = 652;
			this.BLswPS12.Text = "auto";
			// 
			// swPS12_W
			// 
			this.swPS12_W.Image = global::GardeRa.My.Resources.Resources.sch_W;
			this.swPS12_W.InitialImage = ((global::System.Drawing.Image)(null));
			this.swPS12_W.Location = new global::System.Drawing.Point(27, 112);
			this.swPS12_W.Name = "swPS12_W";
			this.swPS12_W.Size = new global::System.Drawing.Size(16, 16);
			this.swPS12_W.TabIndex = 655;
			this.swPS12_W.TabStop = false;
			// 
			// BWswPS12
			// 
			this.BWswPS12.AutoSize = true;
			this.BWswPS12.Location = new global::System.Drawing.Point(47, 121);
			this.BWswPS12.Name = "BWswPS12";
			this.BWswPS12.Size = new global::System.Drawing.Size(32, 13);
			this.BWswPS12.TabIndex = 656;
			this.BWswPS12.Text = "warm";
			// 
			// swPS12_L
			// 
			this.swPS12_L.Image = global::GardeRa.My.Resources.Resources.sch_L;
			this.swPS12_L.InitialImage = ((global::System.Drawing.Image)(resources.GetObject("swPS12_L.InitialImage")));
			this.swPS12_L.Location = new global::System.Drawing.Point(27, 112);
			this.swPS12_L.Name = "swPS12_L";
			this.swPS12_L.Size = new global::System.Drawing.Size(16, 16);
			this.swPS12_L.TabIndex = 651;
			this.swPS12_L.TabStop = false;
			// 
			// swCycPS12_R
			// 
			this.swCycPS12_R.Image = global::GardeRa.My.Resources.Resources.sch_R;
			this.swCycPS12_R.InitialImage = ((global::System.Drawing.Image)(resources.GetObject("swCycPS12_R.InitialImage")));
			this.swCycPS12_R.Location = new global::System.Drawing.Point(27, 57);
			this.swCycPS12_R.Name = "swCycPS12_R";
			this.swCycPS12_R.Size = new global::System.Drawing.Size(16, 16);
			this.swCycPS12_R.TabIndex = 793;
			this.swCycPS12_R.TabStop = false;
			// 
			// swPS12_C
			// 
			this.swPS12_C.Image = global::GardeRa.My.Resources.Resources.sch_C;
			this.swPS12_C.InitialImage = ((global::System.Drawing.Image)(resources.GetObject("swPS12_C.InitialImage")));
			this.swPS12_C.Location = new global::System.Drawing.Point(27, 112);
			this.swPS12_C.Name = "swPS12_C";
			this.swPS12_C.Size = new global::System.Drawing.Size(16, 16);
			this.swPS12_C.TabIndex = 650;
			this.swPS12_C.TabStop = false;
			// 
			// swCycPS12_L
			// 
			this.swCycPS12_L.Image = global::GardeRa.My.Resources.Resources.sch_L;
			this.swCycPS12_L.InitialImage = ((global::System.Drawing.Image)(resources.GetObject("swCycPS12_L.InitialImage")));
			this.swCycPS12_L.Location = new global::System.Drawing.Point(27, 57);
			this.swCycPS12_L.Name = "swCycPS12_L";
			this.swCycPS12_L.Size = new global::System.Drawing.Size(16, 16);
			this.swCycPS12_L.TabIndex = 794;
			this.swCycPS12_L.TabStop = false;
			// 
			// swPS12_R
			// 
			this.swPS12_R.Image = global::GardeRa.My.Resources.Resources.sch_R;
			this.swPS12_R.InitialImage = ((global::System.Drawing.Image)(resources.GetObject("swPS12_R.InitialImage")));
			this.swPS12_R.Location = new global::System.Drawing.Point(27, 112);
			this.swPS12_R.Name = "swPS12_R";
			this.swPS12_R.Size = new global::System.Drawing.Size(16, 16);
			this.swPS12_R.TabIndex = 649;
			this.swPS12_R.TabStop = false;
			// 
			// BLswCycPS12
			// 
			this.BLswCycPS12.AutoSize = true;
			this.BLswCycPS12.Location = new global::System.Drawing.Point(0, 47);
			this.BLswCycPS12.Name = "BLswCycPS12";
			this.BLswCycPS12.Size = new global::System.Drawing.Size(27, 13);
			this.BLswCycPS12.TabIndex = 795;
			this.BLswCycPS12.Text = "stop";
			// 
			// BUJoyPS12
			// 
			this.BUJoyPS12.AutoSize = true;
			this.BUJoyPS12.Location = new global::System.Drawing.Point(96, 83);
			this.BUJoyPS12.Name = "BUJoyPS12";
			this.BUJoyPS12.Size = new global::System.Drawing.Size(19, 13);
			this.BUJoyPS12.TabIndex = 679;
			this.BUJoyPS12.Text = "up";
			// 
			// BRswCycPS12
			// 
			this.BRswCycPS12.AutoSize = true;
			this.BRswCycPS12.Location = new global::System.Drawing.Point(47, 47);
			this.BRswCycPS12.Name = "BRswCycPS12";
			this.BRswCycPS12.Size = new global::System.Drawing.Size(22, 13);
			this.BRswCycPS12.TabIndex = 796;
			this.BRswCycPS12.Text = "run";
			// 
			// BLJoyPS12
			// 
			this.BLJoyPS12.AutoSize = true;
			this.BLJoyPS12.Location = new global::System.Drawing.Point(68, 105);
			this.BLJoyPS12.Name = "BLJoyPS12";
			this.BLJoyPS12.Size = new global::System.Drawing.Size(22, 13);
			this.BLJoyPS12.TabIndex = 678;
			this.BLJoyPS12.Text = "rev";
			// 
			// PS12_stop
			// 
			this.PS12_stop.BackColor = global::System.Drawing.Color.FromArgb(((int)(((byte)(128)))), ((int)(((byte)(64)))), ((int)(((byte)(64)))));
			this.PS12_stop.Location = new global::System.Drawing.Point(90, 168);
			this.PS12_stop.Name = "PS12_stop";
			this.PS12_stop.Size = new global::System.Drawing.Size(30, 23);
			this.PS12_stop.TabIndex = 792;
			this.PS12_stop.UseVisualStyleBackColor = false;
			// 
			// BDJoyPS12
			// 
			this.BDJoyPS12.AutoSize = true;
			this.BDJoyPS12.Location = new global::System.Drawing.Point(89, 128);
			this.BDJoyPS12.Name = "BDJoyPS12";
			this.BDJoyPS12.Size = new global::System.Drawing.Size(33, 13);
			this.BDJoyPS12.TabIndex = 677;
			this.BDJoyPS12.Text = "down";
			// 
			// PS12_start
			// 
			this.PS12_start.BackColor = global::System.Drawing.Color.Green;
			this.PS12_start.Location = new global::System.Drawing.Point(20, 168);
			this.PS12_start.Name = "PS12_start";
			this.PS12_start.Size = new global::System.Drawing.Size(30, 23);
			this.PS12_start.TabIndex = 790;
			this.PS12_start.UseVisualStyleBackColor = false;
			// 
			// JoyPS12_U
			// 
			this.JoyPS12_U.Image = global::GardeRa.My.Resources.Resources.joi_U;
			this.JoyPS12_U.InitialImage = ((global::System.Drawing.Image)(resources.GetObject("JoyPS12_U.InitialImage")));
			this.JoyPS12_U.Location = new global::System.Drawing.Point(91, 99);
			this.JoyPS12_U.Name = "JoyPS12_U";
			this.JoyPS12_U.Size = new global::System.Drawing.Size(28, 28);
			this.JoyPS12_U.TabIndex = 683;
			this.JoyPS12_U.TabStop = false;
			this.JoyPS12_U.Visible = false;
			// 
			// Label109
			// 
			this.Label109.AutoSize = true;
			this.Label109.Location = new global::System.Drawing.Point(31, 150);
			this.Label109.Name = "Label109";
			this.Label109.Size = new global::System.Drawing.Size(77, 13);
			this.Label109.TabIndex = 789;
			this.Label109.Text = "START/STOP";
			// 
			// JoyPS12_R
			// 
			this.JoyPS12_R.Image = global::GardeRa.My.Resources.Resources.joi_R;
			this.JoyPS12_R.InitialImage = ((global::System.Drawing.Image)(resources.GetObject("JoyPS12_R.InitialImage")));
			this.JoyPS12_R.Location = new global::System.Drawing.Point(91, 99);
			this.JoyPS12_R.Name = "JoyPS12_R";
			this.JoyPS12_R.Size = new global::System.Drawing.Size(28, 28);
			this.JoyPS12_R.TabIndex = 682;
			this.JoyPS12_R.TabStop = false;
			this.JoyPS12_R.Visible = false;
			// 
			// JoyPS12_D
			// 
			this.JoyPS12_D.Image = global::GardeRa.My.Resources.Resources.joi_D;
			this.JoyPS12_D.InitialImage = ((global::System.Drawing.Image)(resources.GetObject("JoyPS12_D.InitialImage")));
			this.JoyPS12_D.Location = new global::System.Drawing.Point(91, 99);
			this.JoyPS12_D.Name = "JoyPS12_D";
			this.JoyPS12_D.Size = new global::System.Drawing.Size(28, 28);
			this.JoyPS12_D.TabIndex = 681;
			this.JoyPS12_D.TabStop = false;
			this.JoyPS12_D.Visible = false;
			// 
			// JoyPS12_L
			// 
			this.JoyPS12_L.Image = global::GardeRa.My.Resources.Resources.joi_L;
			this.JoyPS12_L.InitialImage = ((global::System.Drawing.Image)(resources.GetObject("JoyPS12_L.InitialImage")));
			this.JoyPS12_L.Location = new global::System.Drawing.Point(91, 99);
			this.JoyPS12_L.Name = "JoyPS12_L";
			this.JoyPS12_L.Size = new global::System.Drawing.Size(28, 28);
			this.JoyPS12_L.TabIndex = 680;
			this.JoyPS12_L.TabStop = false;
			this.JoyPS12_L.Visible = false;
			// 
			// JoyPS12_C
			// 
			this.JoyPS12_C.Image = global::GardeRa.My.Resources.Resources.joi_C;
			this.JoyPS12_C.InitialImage = ((global::System.Drawing.Image)(resources.GetObject("JoyPS12_C.InitialImage")));
			this.JoyPS12_C.Location = new global::System.Drawing.Point(91, 99);
			this.JoyPS12_C.Name = "JoyPS12_C";
			this.JoyPS12_C.Size = new global::System.Drawing.Size(28, 28);
			this.JoyPS12_C.TabIndex = 675;
			this.JoyPS12_C.TabStop = false;
			// 
			// Label117
			// 
			this.Label117.AutoSize = true;
			this.Label117.Location = new global::System.Drawing.Point(86, 29);
			this.Label117.Name = "Label117";
			this.Label117.Size = new global::System.Drawing.Size(39, 13);
			this.Label117.TabIndex = 684;
			this.Label117.Text = "HOME";
			// 
			// PS12_home
			// 
			this.PS12_home.BackColor = global::System.Drawing.Color.Green;
			this.PS12_home.Location = new global::System.Drawing.Point(90, 49);
			this.PS12_home.Name = "PS12_home";
			this.PS12_home.Size = new global::System.Drawing.Size(30, 23);
			this.PS12_home.TabIndex = 685;
			this.PS12_home.UseVisualStyleBackColor = false;
			// 
			// BRJoyPS12
			// 
			this.BRJoyPS12.AutoSize = true;
			this.BRJoyPS12.Location = new global::System.Drawing.Point(119, 106);
			this.BRJoyPS12.Name = "BRJoyPS12";
			this.BRJoyPS12.Size = new global::System.Drawing.Size(24, 13);
			this.BRJoyPS12.TabIndex = 728;
			this.BRJoyPS12.Text = "fwd";
			// 
			// Panel20
			// 
			this.Panel20.BackColor = global::System.Drawing.Color.White;
			this.Panel20.BorderStyle = global::System.Windows.Forms.BorderStyle.FixedSingle;
			this.Panel20.Controls.Add(this.Label49);
			this.Panel20.Controls.Add(this.BRswSB34);
			this.Panel20.Controls.Add(this.BCswSB34);
			this.Panel20.Controls.Add(this.BLswSB34);
			this.Panel20.Controls.Add(this.swSB34_W);
			this.Panel20.Controls.Add(this.BWswSB34);
			this.Panel20.Controls.Add(this.swSB34_L);
			this.Panel20.Controls.Add(this.swCycSB34_R);
			this.Panel20.Controls.Add(this.swSB34_C);
			this.Panel20.Controls.Add(this.swCycSB34_L);
			this.Panel20.Controls.Add(this.swSB34_R);
			this.Panel20.Controls.Add(this.BLswCycSB34);
			this.Panel20.Controls.Add(this.BUJoySB34);
			this.Panel20.Controls.Add(this.BRswCycSB34);
			this.Panel20.Controls.Add(this.BLJoySB34);
			this.Panel20.Controls.Add(this.SB34_stop);
			this.Panel20.Controls.Add(this.BDJoySB34);
			this.Panel20.Controls.Add(this.SB34_start);
			this.Panel20.Controls.Add(this.JoySB34_U);
			this.Panel20.Controls.Add(this.Label67);
			this.Panel20.Controls.Add(this.JoySB34_R);
			this.Panel20.Controls.Add(this.JoySB34_D);
			this.Panel20.Controls.Add(this.JoySB34_L);
			this.Panel20.Controls.Add(this.JoySB34_C);
			this.Panel20.Controls.Add(this.Label68);
			this.Panel20.Controls.Add(this.SB34_home);
			this.Panel20.Controls.Add(this.BRJoySB34);
			this.Panel20.Location = new global::System.Drawing.Point(327, 3);
			this.Panel20.Name = "Panel20";
			this.Panel20.Size = new global::System.Drawing.Size(143, 210);
			this.Panel20.TabIndex = 822;
			// 
			// Label49
			// 
			this.Label49.AutoSize = true;
			this.Label49.Location = new global::System.Drawing.Point(36, 7);
			this.Label49.Name = "Label49";
			this.Label49.Size = new global::System.Drawing.Size(68, 13);
			this.Label49.TabIndex = 810;
			this.Label49.Text = "CARS SB 34";
			// 
			// BRswSB34
			// 
			this.BRswSB34.AutoSize = true;
			this.BRswSB34.Location = new global::System.Drawing.Point(47, 105);
			this.BRswSB34.Name = "BRswSB34";
			this.BRswSB34.Size = new global::System.Drawing.Size(21, 13);
			this.BRswSB34.TabIndex = 654;
			this.BRswSB34.Text = "jog";
			// 
			// BCswSB34
			// 
			this.BCswSB34.AutoSize = true;
			this.BCswSB34.Location = new global::System.Drawing.Point(22, 97);
			this.BCswSB34.Name = "BCswSB34";
			this.BCswSB34.Size = new global::System.Drawing.Size(27, 13);
			this.BCswSB34.TabIndex = 653;
			this.BCswSB34.Text = "man";
			// 
			// BLswSB34
			// 
			this.BLswSB34.AutoSize = true;
			this.BLswSB34.Location = new global::System.Drawing.Point(-1, 105);
			this.BLswSB34.Name = "BLswSB34";
			this.BLswSB34.Size = new global::System.Drawing.Size(28, 13);
			this.BLswSB34.TabIndex = 652;
			this.BLswSB34.Text = "auto";
			// 
			// swSB34_W
			// 
			this.swSB34_W.Image = global::GardeRa.My.Resources.Resources.sch_W;
			this.swSB34_W.InitialImage = ((global::System.Drawing.Image)(null));
			this.swSB34_W.Location = new global::System.Drawing.Point(27, 112);
			this.swSB34_W.Name = "swSB34_W";
			this.swSB34_W.Size = new global::System.Drawing.Size(16, 16);
			this.swSB34_W.TabIndex = 655;
			this.swSB34_W.TabStop = false;
			// 
			// BWswSB34
			// 
			this.BWswSB34.AutoSize = true;
			this.BWswSB34.Location = new global::System.Drawing.Point(47, 121);
			this.BWswSB34.Name = "BWswSB34";
			this.BWswSB34.Size = new global::System.Drawing.Size(32, 13);
			this.BWswSB34.TabIndex = 656;
			this.BWswSB34.Text = "warm";
			// 
			// swSB34_L
			// 
			this.swSB34_L.Image = global::GardeRa.My.Resources.Resources.sch_L;
			this.swSB34_L.InitialImage = ((global::System.Drawing.Image)(resources.GetObject("swSB34_L.InitialImage")));
			this.swSB34_L.Location = new global::System.Drawing.Point(27, 112);
			this.swSB34_L.Name = "swSB34_L";
			this.swSB34_L.Size = new global::System.Drawing.Size(16, 16);
			this.swSB34_L.TabIndex = 651;
			this.swSB34_L.TabStop = false;
			// 
			// swCycSB34_R
			// 
			this.swCycSB34_R.Image = global::GardeRa.My.Resources.Resources.sch_R;
			this.swCycSB34_R.InitialImage = ((global::System.Drawing.Image)(resources.GetObject("swCycSB34_R.InitialImage")));
			this.swCycSB34_R.Location = new global::System.Drawing.Point(27, 57);
			this.swCycSB34_R.Name = "swCycSB34_R";
			this.swCycSB34_R.Size = new global::System.Drawing.Size(16, 16);
			this.swCycSB34_R.TabIndex = 793;
			this.swCycSB34_R.TabStop = false;
			// 
			// swSB34_C
			// 
			this.swSB34_C.Image = global::GardeRa.My.Resources.Resources.sch_C;
			this.swSB34_C.InitialImage = ((global::System.Drawing.Image)(resources.GetObject("swSB34_C.InitialImage")));
			this.swSB34_C.Location = new global::System.Drawing.Point(27, 112);
			this.swSB34_C.Name = "swSB34_C";
			this.swSB34_C.Size = new global::System.Drawing.Size(16, 16);
			this.swSB34_C.TabIndex = 650;
			this.swSB34_C.TabStop = false;
			// 
			// swCycSB34_L
			// 
			this.swCycSB34_L.Image = global::GardeRa.My.Resources.Resources.sch_L;
			this.swCycSB34_L.InitialImage = ((global::System.Drawing.Image)(resources.GetObject("swCycSB34_L.InitialImage")));
			this.swCycSB34_L.Location = new global::System.Drawing.Point(27, 57);
			this.swCycSB34_L.Name = "swCycSB34_L";
			this.swCycSB34_L.Size = new global::System.Drawing.Size(16, 16);
			this.swCycSB34_L.TabIndex = 794;
			this.swCycSB34_L.TabStop = false;
			// 
			// swSB34_R
			// 
			this.swSB34_R.Image = global::GardeRa.My.Resources.Resources.sch_R;
			this.swSB34_R.InitialImage = ((global::System.Drawing.Image)(resources.GetObject("swSB34_R.InitialImage")));
			this.swSB34_R.Location = new global::System.Drawing.Point(27, 112);
			this.swSB34_R.Name = "swSB34_R";
			this.swSB34_R.Size = new global::System.Drawing.Size(16, 16);
			this.swSB34_R.TabIndex = 649;
			this.swSB34_R.TabStop = false;
			// 
			// BLswCycSB34
			// 
			this.BLswCycSB34.AutoSize = true;
			this.BLswCycSB34.Location = new global::System.Drawing.Point(0, 47);
			this.BLswCycSB34.Name = "BLswCycSB34";
			this.BLswCycSB34.Size = new global::System.Drawing.Size(27, 13);
			this.BLswCycSB34.TabIndex = 795;
			this.BLswCycSB34.Text = "stop";
			// 
			// BUJoySB34
			// 
			this.BUJoySB34.AutoSize = true;
			this.BUJoySB34.Location = new global::System.Drawing.Point(96, 83);
			this.BUJoySB34.Name = "BUJoySB34";
			this.BUJoySB34.Size = new global::System.Drawing.Size(19, 13);
			this.BUJoySB34.TabIndex = 679;
			this.BUJoySB34.Text = "up";
			// 
			// BRswCycSB34
			// 
			this.BRswCycSB34.AutoSize = true;
			this.BRswCycSB34.Location = new global::System.Drawing.Point(47, 47);
			this.BRswCycSB34.Name = "BRswCycSB34";
			this.BRswCycSB34.Size = new global::System.Drawing.Size(22, 13);
			this.BRswCycSB34.TabIndex = 796;
			this.BRswCycSB34.Text = "run";
			// 
			// BLJoySB34
			// 
			this.BLJoySB34.AutoSize = true;
			this.BLJoySB34.Location = new global::System.Drawing.Point(69, 105);
			this.BLJoySB34.Name = "BLJoySB34";
			this.BLJoySB34.Size = new global::System.Drawing.Size(22, 13);
			this.BLJoySB34.TabIndex = 678;
			this.BLJoySB34.Text = "rev";
			// 
			// SB34_stop
			// 
			this.SB34_stop.BackColor = global::System.Drawing.Color.FromArgb(((int)(((byte)(128)))), ((int)(((byte)(64)))), ((int)(((byte)(64)))));
			this.SB34_stop.Location = new global::System.Drawing.Point(90, 168);
			this.SB34_stop.Name = "SB34_stop";
			this.SB34_stop.Size = new global::System.Drawing.Size(30, 23);
			this.SB34_stop.TabIndex = 792;
			this.SB34_stop.UseVisualStyleBackColor = false;
			// 
			// BDJoySB34
			// 
			this.BDJoySB34.AutoSize = true;
			this.BDJoySB34.Location = new global::System.Drawing.Point(89, 128);
			this.BDJoySB34.Name = "BDJoySB34";
			this.BDJoySB34.Size = new global::System.Drawing.Size(33, 13);
			this.BDJoySB34.TabIndex = 677;
			this.BDJoySB34.Text = "down";
			// 
			// SB34_start
			// 
			this.SB34_start.BackColor = global::System.Drawing.Color.Green;
			this.SB34_start.Location = new global::System.Drawing.Point(20, 168);
			this.SB34_start.Name = "SB34_start";
			this.SB34_start.Size = new global::System.Drawing.Size(30, 23);
			this.SB34_start.TabIndex = 790;
			this.SB34_start.UseVisualStyleBackColor = false;
			// 
			// JoySB34_U
			// 
			this.JoySB34_U.Image = global::GardeRa.My.Resources.Resources.joi_U;
			this.JoySB34_U.InitialImage = ((global::System.Drawing.Image)(resources.GetObject("JoySB34_U.InitialImage")));
			this.JoySB34_U.Location = new global::System.Drawing.Point(91, 99);
			this.JoySB34_U.Name = "JoySB34_U";
			this.JoySB34_U.Size = new global::System.Drawing.Size(28, 28);
			this.JoySB34_U.TabIndex = 683;
			this.JoySB34_U.TabStop = false;
			this.JoySB34_U.Visible = false;
			// 
			// Label67
			// 
			this.Label67.AutoSize = true;
			this.Label67.Location = new global::System.Drawing.Point(31, 150);
			this.Label67.Name = "Label67";
			this.Label67.Size = new global::System.Drawing.Size(77, 13);
			this.Label67.TabIndex = 789;
			this.Label67.Text = "START/STOP";
			// 
			// JoySB34_R
			// 
			this.JoySB34_R.Image = global::GardeRa.My.Resources.Resources.joi_R;
			this.JoySB34_R.InitialImage = ((global::System.Drawing.Image)(resources.GetObject("JoySB34_R.InitialImage")));
			this.JoySB34_R.Location = new global::System.Drawing.Point(91, 99);
			this.JoySB34_R.Name = "JoySB34_R";
			this.JoySB34_R.Size = new global::System.Drawing.Size(28, 28);
			this.JoySB34_R.TabIndex = 682;
			this.JoySB34_R.TabStop = false;
			this.JoySB34_R.Visible = false;
			// 
			// JoySB34_D
			// 
			this.JoySB34_D.Image = global::GardeRa.My.Resources.Resources.joi_D;
			this.JoySB34_D.InitialImage = ((global::System.Drawing.Image)(resources.GetObject("JoySB34_D.InitialImage")));
			this.JoySB34_D.Location = new global::System.Drawing.Point(91, 99);
			this.JoySB34_D.Name = "JoySB34_D";
			this.JoySB34_D.Size = new global::System.Drawing.Size(28, 28);
			this.JoySB34_D.TabIndex = 681;
			this.JoySB34_D.TabStop = false;
			this.JoySB34_D.Visible = false;
			// 
			// JoySB34_L
			// 
			this.JoySB34_L.Image = global::GardeRa.My.Resources.Resources.joi_L;
			this.JoySB34_L.InitialImage = ((global::System.Drawing.Image)(resources.GetObject("JoySB34_L.InitialImage")));
			this.JoySB34_L.Location = new global::System.Drawing.Point(91, 99);
			this.JoySB34_L.Name = "JoySB34_L";
			this.JoySB34_L.Size = new global::System.Drawing.Size(28, 28);
			this.JoySB34_L.TabIndex = 680;
			this.JoySB34_L.TabStop = false;
			this.JoySB34_L.Visible = false;
			// 
			// JoySB34_C
			// 
			this.JoySB34_C.Image = global::GardeRa.My.Resources.Resources.joi_C;
			this.JoySB34_C.InitialImage = ((global::System.Drawing.Image)(resources.GetObject("JoySB34_C.InitialImage")));
			this.JoySB34_C.Location = new global::System.Drawing.Point(91, 99);
			this.JoySB34_C.Name = "JoySB34_C";
			this.JoySB34_C.Size = new global::System.Drawing.Size(28, 28);
			this.JoySB34_C.TabIndex = 675;
			this.JoySB34_C.TabStop = false;
			// 
			// Label68
			// 
			this.Label68.AutoSize = true;
			this.Label68.Location = new global::System.Drawing.Point(86, 29);
			this.Label68.Name = "Label68";
			this.Label68.Size = new global::System.Drawing.Size(39, 13);
			this.Label68.TabIndex = 684;
			this.Label68.Text = "HOME";
			// 
			// SB34_home
			// 
			this.SB34_home.BackColor = global::System.Drawing.Color.Green;
			this.SB34_home.Location = new global::System.Drawing.Point(90, 49);
			this.SB34_home.Name = "SB34_home";
			this.SB34_home.Size = new global::System.Drawing.Size(30, 23);
			this.SB34_home.TabIndex = 685;
			this.SB34_home.UseVisualStyleBackColor = false;
			// 
			// BRJoySB34
			// 
			this.BRJoySB34.AutoSize = true;
			this.BRJoySB34.Location = new global::System.Drawing.Point(119, 106);
			this.BRJoySB34.Name = "BRJoySB34";
			this.BRJoySB34.Size = new global::System.Drawing.Size(24, 13);
			this.BRJoySB34.TabIndex = 728;
			this.BRJoySB34.Text = "fwd";
			// 
			// Panel19
			// 
			this.Panel19.BackColor = global::System.Drawing.Color.White;
			this.Panel19.BorderStyle = global::System.Windows.Forms.BorderStyle.FixedSingle;
			this.Panel19.Controls.Add(this.Label48);
			this.Panel19.Controls.Add(this.BRswSB12);
			this.Panel19.Controls.Add(this.BCswSB12);
			this.Panel19.Controls.Add(this.BLswSB12);
			this.Panel19.Controls.Add(this.swSB12_W);
			this.Panel19.Controls.Add(this.BWswSB12);
			this.Panel19.Controls.Add(this.swSB12_L);
			this.Panel19.Controls.Add(this.swCycSB12_R);
			this.Panel19.Controls.Add(this.swSB12_C);
			this.Panel19.Controls.Add(this.swCycSB12_L);
			this.Panel19.Controls.Add(this.swSB12_R);
			this.Panel19.Controls.Add(this.BLswCycSB12);
			this.Panel19.Controls.Add(this.BUJoySB12);
			this.Panel19.Controls.Add(this.BRswCycSB12);
			this.Panel19.Controls.Add(this.BLJoySB12);
			this.Panel19.Controls.Add(this.SB12_stop);
			this.Panel19.Controls.Add(this.BDJoySB12);
			this.Panel19.Controls.Add(this.SB12_start);
			this.Panel19.Controls.Add(this.JoySB12_U);
			this.Panel19.Controls.Add(this.Label122);
			this.Panel19.Controls.Add(this.JoySB12_R);
			this.Panel19.Controls.Add(this.JoySB12_D);
			this.Panel19.Controls.Add(this.JoySB12_L);
			this.Panel19.Controls.Add(this.JoySB12_C);
			this.Panel19.Controls.Add(this.Label63);
			this.Panel19.Controls.Add(this.SB12_home);
			this.Panel19.Controls.Add(this.BRJoySB12);
			this.Panel19.Location = new global::System.Drawing.Point(179, 3);
			this.Panel19.Name = "Panel19";
			this.Panel19.Size = new global::System.Drawing.Size(143, 210);
			this.Panel19.TabIndex = 821;
			// 
			// Label48
			// 
			this.Label48.AutoSize = true;
			this.Label48.Location = new global::System.Drawing.Point(36, 7);
			this.Label48.Name = "Label48";
			this.Label48.Size = new global::System.Drawing.Size(68, 13);
			this.Label48.TabIndex = 810;
			this.Label48.Text = "CARS SB 12";
			// 
			// swSB12_W
			// 
			this.swSB12_W.Image = global::GardeRa.My.Resources.Resources.sch_W;
			this.swSB12_W.InitialImage = ((global::System.Drawing.Image)(null));
			this.swSB12_W.Location = new global::System.Drawing.Point(27, 112);
			this.swSB12_W.Name = "swSB12_W";
			this.swSB12_W.Size = new global::System.Drawing.Size(16, 16);
			this.swSB12_W.TabIndex = 655;
			this.swSB12_W.TabStop = false;
			// 
			// swSB12_L
			// 
			this.swSB12_L.Image = global::GardeRa.My.Resources.Resources.sch_L;
			this.swSB12_L.InitialImage = ((global::System.Drawing.Image)(resources.GetObject("swSB12_L.InitialImage")));
			this.swSB12_L.Location = new global::System.Drawing.Point(27, 112);
			this.swSB12_L.Name = "swSB12_L";
			this.swSB12_L.Size = new global::System.Drawing.Size(16, 16);
			this.swSB12_L.TabIndex = 651;
			this.swSB12_L.TabStop = false;
			// 
			// swCycSB12_R
			// 
			this.swCycSB12_R.Image = global::GardeRa.My.Resources.Resources.sch_R;
			this.swCycSB12_R.InitialImage = ((global::System.Drawing.Image)(resources.GetObject("swCycSB12_R.InitialImage")));
			this.swCycSB12_R.Location = new global::System.Drawing.Point(27, 57);
			this.swCycSB12_R.Name = "swCycSB12_R";
			this.swCycSB12_R.Size = new global::System.Drawing.Size(16, 16);
			this.swCycSB12_R.TabIndex = 793;
			this.swCycSB12_R.TabStop = false;
			// 
			// swSB12_C
			// 
			this.swSB12_C.Image = global::GardeRa.My.Resources.Resources.sch_C;
			this.swSB12_C.InitialImage = ((global::System.Drawing.Image)(resources.GetObject("swSB12_C.InitialImage")));
			this.swSB12_C.Location = new global::System.Drawing.Point(27, 112);
			this.swSB12_C.Name = "swSB12_C";
			this.swSB12_C.Size = new global::System.Drawing.Size(16, 16);
			this.swSB12_C.TabIndex = 650;
			this.swSB12_C.TabStop = false;
			// 
			// swCycSB12_L
			// 
			this.swCycSB12_L.Image = global::GardeRa.My.Resources.Resources.sch_L;
			this.swCycSB12_L.InitialImage = ((global::System.Drawing.Image)(resources.GetObject("swCycSB12_L.InitialImage")));
			this.swCycSB12_L.Location = new global::System.Drawing.Point(27, 57);
			this.swCycSB12_L.Name = "swCycSB12_L";
			this.swCycSB12_L.Size = new global::System.Drawing.Size(16, 16);
			this.swCycSB12_L.TabIndex = 794;
			this.swCycSB12_L.TabStop = false;
			// 
			// swSB12_R
			// 
			this.swSB12_R.Image = global::GardeRa.My.Resources.Resources.sch_R;
			this.swSB12_R.InitialImage = ((global::System.Drawing.Image)(resources.GetObject("swSB12_R.InitialImage")));
			this.swSB12_R.Location = new global::System.Drawing.Point(27, 112);
			this.swSB12_R.Name = "swSB12_R";
			this.swSB12_R.Size = new global::System.Drawing.Size(16, 16);
			this.swSB12_R.TabIndex = 649;
			this.swSB12_R.TabStop = false;
			// 
			// JoySB12_U
			// 
			this.JoySB12_U.Image = global::GardeRa.My.Resources.Resources.joi_U;
			this.JoySB12_U.InitialImage = ((global::System.Drawing.Image)(resources.GetObject("JoySB12_U.InitialImage")));
			this.JoySB12_U.Location = new global::System.Drawing.Point(91, 99);
			this.JoySB12_U.Name = "JoySB12_U";
			this.JoySB12_U.Size = new global::System.Drawing.Size(28, 28);
			this.JoySB12_U.TabIndex = 683;
			this.JoySB12_U.TabStop = false;
			this.JoySB12_U.Visible = false;
			// 
			// JoySB12_R
			// 
			this.JoySB12_R.Image = global::GardeRa.My.Resources.Resources.joi_R;
			this.JoySB12_R.InitialImage = ((global::System.Drawing.Image)(resources.GetObject("JoySB12_R.InitialImage")));
			this.JoySB12_R.Location = new global::System.Drawing.Point(91, 99);
			this.JoySB12_R.Name = "JoySB12_R";
			this.JoySB12_R.Size = new global::System.Drawing.Size(28, 28);
			this.JoySB12_R.TabIndex = 682;
			this.JoySB12_R.TabStop = false;
			this.JoySB12_R.Visible = false;
			// 
			// JoySB12_D
			// 
			this.JoySB12_D.Image = global::GardeRa.My.Resources.Resources.joi_D;
			this.JoySB12_D.InitialImage = ((global::System.Drawing.Image)(resources.GetObject("JoySB12_D.InitialImage")));
			this.JoySB12_D.Location = new global::System.Drawing.Point(91, 99);
			this.JoySB12_D.Name = "JoySB12_D";
			this.JoySB12_D.Size = new global::System.Drawing.Size(28, 28);
			this.JoySB12_D.TabIndex = 681;
			this.JoySB12_D.TabStop = false;
			this.JoySB12_D.Visible = false;
			// 
			// JoySB12_L
			// 
			this.JoySB12_L.Image = global::GardeRa.My.Resources.Resources.joi_L;
			this.JoySB12_L.InitialImage = ((global::System.Drawing.Image)(resources.GetObject("JoySB12_L.InitialImage")));
			this.JoySB12_L.Location = new global::System.Drawing.Point(91, 99);
			this.JoySB12_L.Name = "JoySB12_L";
			this.JoySB12_L.Size = new global::System.Drawing.Size(28, 28);
			this.JoySB12_L.TabIndex = 680;
			this.JoySB12_L.TabStop = false;
			this.JoySB12_L.Visible = false;
			// 
			// JoySB12_C
			// 
			this.JoySB12_C.Image = global::GardeRa.My.Resources.Resources.joi_C;
			this.JoySB12_C.InitialImage = ((global::System.Drawing.Image)(resources.GetObject("JoySB12_C.InitialImage")));
			this.JoySB12_C.Location = new global::System.Drawing.Point(91, 99);
			this.JoySB12_C.Name = "JoySB12_C";
			this.JoySB12_C.Size = new global::System.Drawing.Size(28, 28);
			this.JoySB12_C.TabIndex = 675;
			this.JoySB12_C.TabStop = false;
			// 
			// Timer1
			// 
			this.Timer1.Enabled = true;
			// 
			// P53
			// 
			this.P53.Appearance = global::System.Windows.Forms.Appearance.Button;
			this.P53.BackColor = global::System.Drawing.Color.Green;
			this.P53.ForeColor = global::System.Drawing.Color.White;
			this.P53.Location = new global::System.Drawing.Point(126, 0);
			this.P53.Name = "P53";
			this.P53.Size = new global::System.Drawing.Size(16, 16);
			this.P53.TabIndex = 827;
			this.P53.UseVisualStyleBackColor = false;
			// 
			// Label58
			// 
			this.Label58.AutoSize = true;
			this.Label58.Location = new global::System.Drawing.Point(99, 2);
			this.Label58.Name = "Label58";
			this.Label58.Size = new global::System.Drawing.Size(26, 13);
			this.Label58.TabIndex = 828;
			this.Label58.Text = "P53";
			// 
			// Label59
			// 
			this.Label59.AutoSize = true;
			this.Label59.Location = new global::System.Drawing.Point(535, 431);
			this.Label59.Name = "Label59";
			this.Label59.Size = new global::System.Drawing.Size(71, 13);
			this.Label59.TabIndex = 829;
			this.Label59.Text = "3A ; 23-26-27";
			// 
			// Label60
			// 
			this.Label60.AutoSize = true;
			this.Label60.Location = new global::System.Drawing.Point(689, 431);
			this.Label60.Name = "Label60";
			this.Label60.Size = new global::System.Drawing.Size(71, 13);
			this.Label60.TabIndex = 830;
			this.Label60.Text = "4A ; 27-29-30";
			// 
			// Label37
			// 
			this.Label37.AutoSize = true;
			this.Label37.Location = new global::System.Drawing.Point(628, 431);
			this.Label37.Name = "Label37";
			this.Label37.Size = new global::System.Drawing.Size(25, 13);
			this.Label37.TabIndex = 831;
			this.Label37.Text = "n.u.";
			// 
			// Label45
			// 
			this.Label45.AutoSize = true;
			this.Label45.Location = new global::System.Drawing.Point(465, 298);
			this.Label45.Name = "Label45";
			this.Label45.Size = new global::System.Drawing.Size(25, 13);
			this.Label45.TabIndex = 832;
			this.Label45.Text = "n.u.";
			// 
			// Form1
			// 
			this.AutoScaleDimensions = new global::System.Drawing.SizeF(6F, 13F);
			this.AutoScaleMode = global::System.Windows.Forms.AutoScaleMode.Font;
			this.ClientSize = new global::System.Drawing.Size(879, 481);
			this.Controls.Add(this.Panel1);
			this.Name = "Form1";
			this.Text = "Solitaire Pipe Loading Area";
			this.Panel28.ResumeLayout(false);
			this.Panel28.PerformLayout();
			this.Panel29.ResumeLayout(false);
			this.Panel29.PerformLayout();
			this.Panel26.ResumeLayout(false);
			this.Panel26.PerformLayout();
			this.Panel27.ResumeLayout(false);
			this.Panel27.PerformLayout();
			this.Panel18.ResumeLayout(false);
			this.Panel18.PerformLayout();
			this.Panel15.ResumeLayout(false);
			this.Panel15.PerformLayout();
			this.Panel14.ResumeLayout(false);
			this.Panel14.PerformLayout();
			this.Panel16.ResumeLayout(false);
			this.Panel16.PerformLayout();
			this.Panel13.ResumeLayout(false);
			this.Panel13.PerformLayout();
			this.Panel3.ResumeLayout(false);
			this.Panel3.PerformLayout();
			this.Panel17.ResumeLayout(false);
			this.Panel17.PerformLayout();
			this.Panel12.ResumeLayout(false);
			this.Panel12.PerformLayout();
			this.Panel11.ResumeLayout(false);
			this.Panel11.PerformLayout();
			this.Panel7.ResumeLayout(false);
			this.Panel7.PerformLayout();
			this.Panel5.ResumeLayout(false);
			this.Panel5.PerformLayout();
			this.Panel8.ResumeLayout(false);
			this.Panel8.PerformLayout();
			this.Panel4.ResumeLayout(false);
			this.Panel4.PerformLayout();
			this.Panel9.ResumeLayout(false);
			this.Panel9.PerformLayout();
			this.Panel6.ResumeLayout(false);
			this.Panel6.PerformLayout();
			this.Panel10.ResumeLayout(false);
			this.Panel10.PerformLayout();
			this.Panel1.ResumeLayout(false);
			this.Panel1.PerformLayout();
			this.Panel25.ResumeLayout(false);
			this.Panel25.PerformLayout();
			this.Panel24.ResumeLayout(false);
			this.Panel24.PerformLayout();
			((global::System.ComponentModel.ISupportInitialize)(this.LampFaultOn)).EndInit();
			((global::System.ComponentModel.ISupportInitialize)(this.LampHeatingOn)).EndInit();
			((global::System.ComponentModel.ISupportInitialize)(this.LampFaultOff)).EndInit();
			((global::System.ComponentModel.ISupportInitialize)(this.LampHeatingOff)).EndInit();
			this.Panel23.ResumeLayout(false);
			this.Panel23.PerformLayout();
			((global::System.ComponentModel.ISupportInitialize)(this.swSIC_C)).EndInit();
			((global::System.ComponentModel.ISupportInitialize)(this.swCycIC_L)).EndInit();
			((global::System.ComponentModel.ISupportInitialize)(this.swCycIC_R)).EndInit();
			((global::System.ComponentModel.ISupportInitialize)(this.swLIC_L)).EndInit();
			((global::System.ComponentModel.ISupportInitialize)(this.swLIC_R)).EndInit();
			((global::System.ComponentModel.ISupportInitialize)(this.JoyIC_R)).EndInit();
			((global::System.ComponentModel.ISupportInitialize)(this.JoyIC_L)).EndInit();
			((global::System.ComponentModel.ISupportInitialize)(this.JoyIC_C)).EndInit();
			((global::System.ComponentModel.ISupportInitialize)(this.swSIC_R)).EndInit();
			((global::System.ComponentModel.ISupportInitialize)(this.swSIC_L)).EndInit();
			((global::System.ComponentModel.ISupportInitialize)(this.swIC_L)).EndInit();
			((global::System.ComponentModel.ISupportInitialize)(this.swIC_C)).EndInit();
			((global::System.ComponentModel.ISupportInitialize)(this.swIC_R)).EndInit();
			this.Panel22.ResumeLayout(false);
			this.Panel22.PerformLayout();
			((global::System.ComponentModel.ISupportInitialize)(this.swCycLC_R)).EndInit();
			((global::System.ComponentModel.ISupportInitialize)(this.swCycLC_L)).EndInit();
			((global::System.ComponentModel.ISupportInitialize)(this.swLC_C)).EndInit();
			((global::System.ComponentModel.ISupportInitialize)(this.JoyLC_R)).EndInit();
			((global::System.ComponentModel.ISupportInitialize)(this.JoyLC_L)).EndInit();
			((global::System.ComponentModel.ISupportInitialize)(this.JoyLC_C)).EndInit();
			((global::System.ComponentModel.ISupportInitialize)(this.swLC_R)).EndInit();
			((global::System.ComponentModel.ISupportInitialize)(this.swLC_L)).EndInit();
			this.Panel21.ResumeLayout(false);
			this.Panel21.PerformLayout();
			((global::System.ComponentModel.ISupportInitialize)(this.swPS12_W)).EndInit();
			((global::System.ComponentModel.ISupportInitialize)(this.swPS12_L)).EndInit();
			((global::System.ComponentModel.ISupportInitialize)(this.swCycPS12_R)).EndInit();
			((global::System.ComponentModel.ISupportInitialize)(this.swPS12_C)).EndInit();
			((global::System.ComponentModel.ISupportInitialize)(this.swCycPS12_L)).EndInit();
			((global::System.ComponentModel.ISupportInitialize)(this.swPS12_R)).EndInit();
			((global::System.ComponentModel.ISupportInitialize)(this.JoyPS12_U)).EndInit();
			((global::System.ComponentModel.ISupportInitialize)(this.JoyPS12_R)).EndInit();
			((global::System.ComponentModel.ISupportInitialize)(this.JoyPS12_D)).EndInit();
			((global::System.ComponentModel.ISupportInitialize)(this.JoyPS12_L)).EndInit();
			((global::System.ComponentModel.ISupportInitialize)(this.JoyPS12_C)).EndInit();
			this.Panel20.ResumeLayout(false);
			this.Panel20.PerformLayout();
			((global::System.ComponentModel.ISupportInitialize)(this.swSB34_W)).EndInit();
			((global::System.ComponentModel.ISupportInitialize)(this.swSB34_L)).EndInit();
			((global::System.ComponentModel.ISupportInitialize)(this.swCycSB34_R)).EndInit();
			((global::System.ComponentModel.ISupportInitialize)(this.swSB34_C)).EndInit();
			((global::System.ComponentModel.ISupportInitialize)(this.swCycSB34_L)).EndInit();
			((global::System.ComponentModel.ISupportInitialize)(this.swSB34_R)).EndInit();
			((global::System.ComponentModel.ISupportInitialize)(this.JoySB34_U)).EndInit();
			((global::System.ComponentModel.ISupportInitialize)(this.JoySB34_R)).EndInit();
			((global::System.ComponentModel.ISupportInitialize)(this.JoySB34_D)).EndInit();
			((global::System.ComponentModel.ISupportInitialize)(this.JoySB34_L)).EndInit();
			((global::System.ComponentModel.ISupportInitialize)(this.JoySB34_C)).EndInit();
			this.Panel19.ResumeLayout(false);
			this.Panel19.PerformLayout();
			((global::System.ComponentModel.ISupportInitialize)(this.swSB12_W)).EndInit();
			((global::System.ComponentModel.ISupportInitialize)(this.swSB12_L)).EndInit();
			((global::System.ComponentModel.ISupportInitialize)(this.swCycSB12_R)).EndInit();
			((global::System.ComponentModel.ISupportInitialize)(this.swSB12_C)).EndInit();
			((global::System.ComponentModel.ISupportInitialize)(this.swCycSB12_L)).EndInit();
			((global::System.ComponentModel.ISupportInitialize)(this.swSB12_R)).EndInit();
			((global::System.ComponentModel.ISupportInitialize)(this.JoySB12_U)).EndInit();
			((global::System.ComponentModel.ISupportInitialize)(this.JoySB12_R)).EndInit();
			((global::System.ComponentModel.ISupportInitialize)(this.JoySB12_D)).EndInit();
			((global::System.ComponentModel.ISupportInitialize)(this.JoySB12_L)).EndInit();
			((global::System.ComponentModel.ISupportInitialize)(this.JoySB12_C)).EndInit();
			this.ResumeLayout(false);
		}
	}
}
