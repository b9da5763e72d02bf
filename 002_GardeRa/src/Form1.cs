/*
 * Turns an operator panel drawn on a Windows Forms window into PLC input bits and shows two PLC
 * output bits as lamps, through the S7ProSim library. The constructor groups the switch and
 * joystick pictures into position sets, wires mouse handlers, and flattens every operator control
 * into the ordered Inputs array. Mouse handlers only change which picture is visible or which
 * buttons are held; nothing reaches the simulator until a Timer1 tick. Each tick connects once,
 * packs Inputs eight at a time into input bytes 0 to 12, reads output byte 0 and shows the fault
 * and heating lamps from its two low bits. A control's input address is fixed by its place in
 * Inputs, so reordering the constructor lists moves every later bit.
 */
namespace GardeRa
{
	[global::Microsoft.VisualBasic.CompilerServices.DesignerGenerated()]
	public partial class Form1 : global::System.Windows.Forms.Form
	{

		private global::System.ComponentModel.IContainer components;

		/// <summary>
		/// Builds the two lookup structures the handlers and the timer share: PositionSets, which
		/// maps any picture back to its switch or joystick, and Inputs, whose order defines the bit
		/// address of every control. PositionSets must be filled before the loop that reads it, and
		/// Inputs is assigned only once the full list is built.
		/// </summary>
		public Form1()
		{
			// Must run first. The backing fields start null, so the lists below can only be built
			// after InitializeComponent has assigned the controls; a null picture would make the
			// Name test or ShowPosition throw.
			InitializeComponent();
			// The position pictures of each switch (L, C, R, W) and joystick (L, C, R, U, D),
			// station by station: IC, SB12, SB34, PS12, LC.
			PositionSets = new global::System.Windows.Forms.PictureBox[][]
			{
				new[] { swIC_L, swIC_C, swIC_R }, new[] { swSIC_L, swSIC_C, swSIC_R }, new[] { swLIC_L, swLIC_R },
				new[] { swCycIC_L, swCycIC_R }, new[] { JoyIC_L, JoyIC_C, JoyIC_R },
				new[] { swSB12_L, swSB12_C, swSB12_R, swSB12_W }, new[] { swCycSB12_L, swCycSB12_R },
				new[] { JoySB12_L, JoySB12_C, JoySB12_R, JoySB12_U, JoySB12_D },
				new[] { swSB34_L, swSB34_C, swSB34_R, swSB34_W }, new[] { swCycSB34_L, swCycSB34_R },
				new[] { JoySB34_L, JoySB34_C, JoySB34_R, JoySB34_U, JoySB34_D },
				new[] { swPS12_L, swPS12_C, swPS12_R, swPS12_W }, new[] { swCycPS12_L, swCycPS12_R },
				new[] { JoyPS12_L, JoyPS12_C, JoyPS12_R, JoyPS12_U, JoyPS12_D },
				new[] { swLC_L, swLC_C, swLC_R }, new[] { swCycLC_L, swCycLC_R }, new[] { JoyLC_L, JoyLC_C, JoyLC_R }
			};
			// ESD, Reset and TestLamp lead the list, so they become entries 0, 1 and 2, which are
			// bits I0.0, I0.1 and I0.2.
			global::System.Collections.Generic.List<global::System.Windows.Forms.Control> inputs = new global::System.Collections.Generic.List<global::System.Windows.Forms.Control> { ESD, Reset, TestLamp };
			// Sets are appended in PositionSets order, so the pictures fill entries 3 to 56. For
			// example, swIC_L is entry 3 (I0.3) and JoyLC_R is entry 56 (I7.0).
			foreach (global::System.Windows.Forms.PictureBox[] set in PositionSets)
			{
				// AddRange keeps the order within a set, so the L, C, R and then W or U, D
				// pictures of one switch or joystick take consecutive bits.
				inputs.AddRange(set);
				// The kind of set comes from the Name of its first picture. A Name starting with
				// Joy makes it a joystick; any other Name, including an empty one, makes it a
				// switch.
				bool joystick = set[0].Name.StartsWith("Joy");
				foreach (global::System.Windows.Forms.PictureBox picture in set)
				{
					if (joystick)
					{
						// Joystick pictures respond to press and release rather than Click, so a
						// deflected position lasts only while the mouse button is down.
						picture.MouseDown += Joystick_MouseDown;
						picture.MouseUp += Joystick_MouseUp;
					}
					else
					{
						// Switches step on Click. Hidden pictures receive no mouse input, so a
						// click always lands on the shown position and advances from there.
						picture.Click += Switch_Click;
					}
				}
				// Each switch set starts at index 0, its L picture, so exactly one bit per switch
				// is 1 before the first tick. Joystick sets keep the visibility
				// InitializeComponent gave them.
				if (!joystick)
				{
					ShowPosition(set, 0);
				}
			}
			// The nine station buttons take entries 57 to 65 (I7.1 to I8.1). The P checkboxes
			// follow in list order as entries 66 to 102 (I8.2 to I12.6).
			inputs.AddRange(new global::System.Windows.Forms.Control[]
			{
				SB12_home, SB12_start, SB12_stop, SB34_home, SB34_start, SB34_stop, PS12_home, PS12_start, PS12_stop,
				P0, P1, P2, P3, P4, P5, P6, P7, P8, P9, P10, P11, P12, P13, P14, P15, P16, P16A, P17, P18, P19, P20,
				P21, P22, P23, P25, P26, P27, P29, P30, P52, P53, P54, P55, P56, P63, P64
			});
			// This gives 103 entries, which Timer1_Tick writes as 13 input bytes. The last byte
			// holds only seven controls.
			Inputs = inputs.ToArray();
			// Every Button in Inputs gets press and release handlers: Reset, TestLamp and the nine
			// station buttons, eleven in all. ESD and the P controls are CheckBoxes, so IsOn reads
			// their Checked state instead.
			foreach (global::System.Windows.Forms.Control control in Inputs)
			{
				if (control is global::System.Windows.Forms.Button)
				{
					control.MouseDown += PushButton_MouseDown;
					control.MouseUp += PushButton_MouseUp;
				}
			}
		}

		/// <summary>
		/// The container is disposed only on the managed path (disposing true) and only when it
		/// exists. The base Form cleanup always runs afterwards.
		/// </summary>
		protected override void Dispose(bool disposing)
		{
			if (disposing && components != null)
			{
				components.Dispose();
			}
			base.Dispose(disposing);
		}

		internal virtual global::System.Windows.Forms.Panel Panel15
		{
			get { return _Panel15; }
			set
			{
				_Panel15 = value;
			}
		}
		private global::System.Windows.Forms.Panel _Panel15;

		internal virtual global::System.Windows.Forms.Label Label38
		{
			get { return _Label38; }
			set
			{
				_Label38 = value;
			}
		}
		private global::System.Windows.Forms.Label _Label38;

		/// <summary>
		/// Inputs entry 88. Its Checked state is written to I11.0 on every tick.
		/// </summary>
		internal virtual global::System.Windows.Forms.CheckBox P21
		{
			get { return _P21; }
			set
			{
				_P21 = value;
			}
		}
		private global::System.Windows.Forms.CheckBox _P21;

		internal virtual global::System.Windows.Forms.Label Label39
		{
			get { return _Label39; }
			set
			{
				_Label39 = value;
			}
		}
		private global::System.Windows.Forms.Label _Label39;

		/// <summary>
		/// Entry 89. I11.1 is 1 while this box is checked.
		/// </summary>
		internal virtual global::System.Windows.Forms.CheckBox P22
		{
			get { return _P22; }
			set
			{
				_P22 = value;
			}
		}
		private global::System.Windows.Forms.CheckBox _P22;

		internal virtual global::System.Windows.Forms.Panel Panel14
		{
			get { return _Panel14; }
			set
			{
				_Panel14 = value;
			}
		}
		private global::System.Windows.Forms.Panel _Panel14;

		internal virtual global::System.Windows.Forms.Label Label35
		{
			get { return _Label35; }
			set
			{
				_Label35 = value;
			}
		}
		private global::System.Windows.Forms.Label _Label35;

		internal virtual global::System.Windows.Forms.Label Label36
		{
			get { return _Label36; }
			set
			{
				_Label36 = value;
			}
		}
		private global::System.Windows.Forms.Label _Label36;

		/// <summary>
		/// Entry 87, the top bit of input byte 10 (I10.7).
		/// </summary>
		internal virtual global::System.Windows.Forms.CheckBox P20
		{
			get { return _P20; }
			set
			{
				_P20 = value;
			}
		}
		private global::System.Windows.Forms.CheckBox _P20;

		internal virtual global::System.Windows.Forms.Panel Panel16
		{
			get { return _Panel16; }
			set
			{
				_Panel16 = value;
			}
		}
		private global::System.Windows.Forms.Panel _Panel16;

		internal virtual global::System.Windows.Forms.Label Label41
		{
			get { return _Label41; }
			set
			{
				_Label41 = value;
			}
		}
		private global::System.Windows.Forms.Label _Label41;

		/// <summary>
		/// Entry 98, written to I12.2.
		/// </summary>
		internal virtual global::System.Windows.Forms.CheckBox P54
		{
			get { return _P54; }
			set
			{
				_P54 = value;
			}
		}
		private global::System.Windows.Forms.CheckBox _P54;

		internal virtual global::System.Windows.Forms.Panel Panel13
		{
			get { return _Panel13; }
			set
			{
				_Panel13 = value;
			}
		}
		private global::System.Windows.Forms.Panel _Panel13;

		internal virtual global::System.Windows.Forms.Label Label32
		{
			get { return _Label32; }
			set
			{
				_Label32 = value;
			}
		}
		private global::System.Windows.Forms.Label _Label32;

		/// <summary>
		/// Entry 101, written to I12.5.
		/// </summary>
		internal virtual global::System.Windows.Forms.CheckBox P63
		{
			get { return _P63; }
			set
			{
				_P63 = value;
			}
		}
		private global::System.Windows.Forms.CheckBox _P63;

		internal virtual global::System.Windows.Forms.Panel Panel17
		{
			get { return _Panel17; }
			set
			{
				_Panel17 = value;
			}
		}
		private global::System.Windows.Forms.Panel _Panel17;

		internal virtual global::System.Windows.Forms.Label Label44
		{
			get { return _Label44; }
			set
			{
				_Label44 = value;
			}
		}
		private global::System.Windows.Forms.Label _Label44;

		/// <summary>
		/// Entry 99, written to I12.3.
		/// </summary>
		internal virtual global::System.Windows.Forms.CheckBox P55
		{
			get { return _P55; }
			set
			{
				_P55 = value;
			}
		}
		private global::System.Windows.Forms.CheckBox _P55;

		internal virtual global::System.Windows.Forms.Panel Panel12
		{
			get { return _Panel12; }
			set
			{
				_Panel12 = value;
			}
		}
		private global::System.Windows.Forms.Panel _Panel12;

		internal virtual global::System.Windows.Forms.Label Label29
		{
			get { return _Label29; }
			set
			{
				_Label29 = value;
			}
		}
		private global::System.Windows.Forms.Label _Label29;

		/// <summary>
		/// Entry 102, the last entry in Inputs and the highest bit written, I12.6.
		/// </summary>
		internal virtual global::System.Windows.Forms.CheckBox P64
		{
			get { return _P64; }
			set
			{
				_P64 = value;
			}
		}
		private global::System.Windows.Forms.CheckBox _P64;

		internal virtual global::System.Windows.Forms.Panel Panel11
		{
			get { return _Panel11; }
			set
			{
				_Panel11 = value;
			}
		}
		private global::System.Windows.Forms.Panel _Panel11;

		internal virtual global::System.Windows.Forms.Label Label26
		{
			get { return _Label26; }
			set
			{
				_Label26 = value;
			}
		}
		private global::System.Windows.Forms.Label _Label26;

		/// <summary>
		/// Entry 82, written to I10.2.
		/// </summary>
		internal virtual global::System.Windows.Forms.CheckBox P16
		{
			get { return _P16; }
			set
			{
				_P16 = value;
			}
		}
		private global::System.Windows.Forms.CheckBox _P16;

		internal virtual global::System.Windows.Forms.Panel Panel7
		{
			get { return _Panel7; }
			set
			{
				_Panel7 = value;
			}
		}
		private global::System.Windows.Forms.Panel _Panel7;

		internal virtual global::System.Windows.Forms.Label Label13
		{
			get { return _Label13; }
			set
			{
				_Label13 = value;
			}
		}
		private global::System.Windows.Forms.Label _Label13;

		/// <summary>
		/// Entry 73, written to I9.1.
		/// </summary>
		internal virtual global::System.Windows.Forms.CheckBox P7
		{
			get { return _P7; }
			set
			{
				_P7 = value;
			}
		}
		private global::System.Windows.Forms.CheckBox _P7;

		/// <summary>
		/// Entry 74, written to I9.2.
		/// </summary>
		internal virtual global::System.Windows.Forms.CheckBox P8
		{
			get { return _P8; }
			set
			{
				_P8 = value;
			}
		}
		private global::System.Windows.Forms.CheckBox _P8;

		internal virtual global::System.Windows.Forms.Label Label15
		{
			get { return _Label15; }
			set
			{
				_Label15 = value;
			}
		}
		private global::System.Windows.Forms.Label _Label15;

		internal virtual global::System.Windows.Forms.Panel Panel5
		{
			get { return _Panel5; }
			set
			{
				_Panel5 = value;
			}
		}
		private global::System.Windows.Forms.Panel _Panel5;

		internal virtual global::System.Windows.Forms.Label Label7
		{
			get { return _Label7; }
			set
			{
				_Label7 = value;
			}
		}
		private global::System.Windows.Forms.Label _Label7;

		/// <summary>
		/// Entry 77, written to I9.5.
		/// </summary>
		internal virtual global::System.Windows.Forms.CheckBox P11
		{
			get { return _P11; }
			set
			{
				_P11 = value;
			}
		}
		private global::System.Windows.Forms.CheckBox _P11;

		/// <summary>
		/// Entry 78, written to I9.6.
		/// </summary>
		internal virtual global::System.Windows.Forms.CheckBox P12
		{
			get { return _P12; }
			set
			{
				_P12 = value;
			}
		}
		private global::System.Windows.Forms.CheckBox _P12;

		internal virtual global::System.Windows.Forms.Label Label9
		{
			get { return _Label9; }
			set
			{
				_Label9 = value;
			}
		}
		private global::System.Windows.Forms.Label _Label9;

		internal virtual global::System.Windows.Forms.Panel Panel8
		{
			get { return _Panel8; }
			set
			{
				_Panel8 = value;
			}
		}
		private global::System.Windows.Forms.Panel _Panel8;

		internal virtual global::System.Windows.Forms.Label Label17
		{
			get { return _Label17; }
			set
			{
				_Label17 = value;
			}
		}
		private global::System.Windows.Forms.Label _Label17;

		/// <summary>
		/// Entry 69, written to I8.5.
		/// </summary>
		internal virtual global::System.Windows.Forms.CheckBox P3
		{
			get { return _P3; }
			set
			{
				_P3 = value;
			}
		}
		private global::System.Windows.Forms.CheckBox _P3;

		internal virtual global::System.Windows.Forms.Panel Panel4
		{
			get { return _Panel4; }
			set
			{
				_Panel4 = value;
			}
		}
		private global::System.Windows.Forms.Panel _Panel4;

		internal virtual global::System.Windows.Forms.Label Label5
		{
			get { return _Label5; }
			set
			{
				_Label5 = value;
			}
		}
		private global::System.Windows.Forms.Label _Label5;

		/// <summary>
		/// Entry 83 (I10.3). It sits between P16 and P17 in the constructor list, so P17 and every
		/// later P box are one bit above their own number's neighbour.
		/// </summary>
		internal virtual global::System.Windows.Forms.CheckBox P16A
		{
			get { return _P16A; }
			set
			{
				_P16A = value;
			}
		}
		private global::System.Windows.Forms.CheckBox _P16A;

		internal virtual global::System.Windows.Forms.Panel Panel9
		{
			get { return _Panel9; }
			set
			{
				_Panel9 = value;
			}
		}
		private global::System.Windows.Forms.Panel _Panel9;

		internal virtual global::System.Windows.Forms.Label Label19
		{
			get { return _Label19; }
			set
			{
				_Label19 = value;
			}
		}
		private global::System.Windows.Forms.Label _Label19;

		/// <summary>
		/// Entry 75, written to I9.3.
		/// </summary>
		internal virtual global::System.Windows.Forms.CheckBox P9
		{
			get { return _P9; }
			set
			{
				_P9 = value;
			}
		}
		private global::System.Windows.Forms.CheckBox _P9;

		/// <summary>
		/// Entry 76, written to I9.4.
		/// </summary>
		internal virtual global::System.Windows.Forms.CheckBox P10
		{
			get { return _P10; }
			set
			{
				_P10 = value;
			}
		}
		private global::System.Windows.Forms.CheckBox _P10;

		internal virtual global::System.Windows.Forms.Label Label21
		{
			get { return _Label21; }
			set
			{
				_Label21 = value;
			}
		}
		private global::System.Windows.Forms.Label _Label21;

		internal virtual global::System.Windows.Forms.Panel Panel6
		{
			get { return _Panel6; }
			set
			{
				_Panel6 = value;
			}
		}
		private global::System.Windows.Forms.Panel _Panel6;

		internal virtual global::System.Windows.Forms.Label Label10
		{
			get { return _Label10; }
			set
			{
				_Label10 = value;
			}
		}
		private global::System.Windows.Forms.Label _Label10;

		/// <summary>
		/// Entry 80, the first bit of input byte 10 (I10.0).
		/// </summary>
		internal virtual global::System.Windows.Forms.CheckBox P14
		{
			get { return _P14; }
			set
			{
				_P14 = value;
			}
		}
		private global::System.Windows.Forms.CheckBox _P14;

		internal virtual global::System.Windows.Forms.Label Label11
		{
			get { return _Label11; }
			set
			{
				_Label11 = value;
			}
		}
		private global::System.Windows.Forms.Label _Label11;

		/// <summary>
		/// Entry 81, written to I10.1.
		/// </summary>
		internal virtual global::System.Windows.Forms.CheckBox P15
		{
			get { return _P15; }
			set
			{
				_P15 = value;
			}
		}
		private global::System.Windows.Forms.CheckBox _P15;

		internal virtual global::System.Windows.Forms.Label Label12
		{
			get { return _Label12; }
			set
			{
				_Label12 = value;
			}
		}
		private global::System.Windows.Forms.Label _Label12;

		/// <summary>
		/// Entry 79, the top bit of input byte 9 (I9.7).
		/// </summary>
		internal virtual global::System.Windows.Forms.CheckBox P13
		{
			get { return _P13; }
			set
			{
				_P13 = value;
			}
		}
		private global::System.Windows.Forms.CheckBox _P13;

		internal virtual global::System.Windows.Forms.Panel Panel10
		{
			get { return _Panel10; }
			set
			{
				_Panel10 = value;
			}
		}
		private global::System.Windows.Forms.Panel _Panel10;

		internal virtual global::System.Windows.Forms.Label Label22
		{
			get { return _Label22; }
			set
			{
				_Label22 = value;
			}
		}
		private global::System.Windows.Forms.Label _Label22;

		/// <summary>
		/// Entry 71, the top bit of input byte 8 (I8.7).
		/// </summary>
		internal virtual global::System.Windows.Forms.CheckBox P5
		{
			get { return _P5; }
			set
			{
				_P5 = value;
			}
		}
		private global::System.Windows.Forms.CheckBox _P5;

		internal virtual global::System.Windows.Forms.Label Label23
		{
			get { return _Label23; }
			set
			{
				_Label23 = value;
			}
		}
		private global::System.Windows.Forms.Label _Label23;

		/// <summary>
		/// Entry 72, the first bit of input byte 9 (I9.0).
		/// </summary>
		internal virtual global::System.Windows.Forms.CheckBox P6
		{
			get { return _P6; }
			set
			{
				_P6 = value;
			}
		}
		private global::System.Windows.Forms.CheckBox _P6;

		internal virtual global::System.Windows.Forms.Label Label24
		{
			get { return _Label24; }
			set
			{
				_Label24 = value;
			}
		}
		private global::System.Windows.Forms.Label _Label24;

		/// <summary>
		/// Entry 70, written to I8.6.
		/// </summary>
		internal virtual global::System.Windows.Forms.CheckBox P4
		{
			get { return _P4; }
			set
			{
				_P4 = value;
			}
		}
		private global::System.Windows.Forms.CheckBox _P4;

		internal virtual global::System.Windows.Forms.Panel Panel3
		{
			get { return _Panel3; }
			set
			{
				_Panel3 = value;
			}
		}
		private global::System.Windows.Forms.Panel _Panel3;

		internal virtual global::System.Windows.Forms.Label Label3
		{
			get { return _Label3; }
			set
			{
				_Label3 = value;
			}
		}
		private global::System.Windows.Forms.Label _Label3;

		/// <summary>
		/// Entry 84, written to I10.4.
		/// </summary>
		internal virtual global::System.Windows.Forms.CheckBox P17
		{
			get { return _P17; }
			set
			{
				_P17 = value;
			}
		}
		private global::System.Windows.Forms.CheckBox _P17;

		/// <summary>
		/// Entry 85, written to I10.5.
		/// </summary>
		internal virtual global::System.Windows.Forms.CheckBox P18
		{
			get { return _P18; }
			set
			{
				_P18 = value;
			}
		}
		private global::System.Windows.Forms.CheckBox _P18;

		internal virtual global::System.Windows.Forms.Label Label1
		{
			get { return _Label1; }
			set
			{
				_Label1 = value;
			}
		}
		private global::System.Windows.Forms.Label _Label1;

		internal virtual global::System.Windows.Forms.Panel Panel18
		{
			get { return _Panel18; }
			set
			{
				_Panel18 = value;
			}
		}
		private global::System.Windows.Forms.Panel _Panel18;

		internal virtual global::System.Windows.Forms.Label Label2
		{
			get { return _Label2; }
			set
			{
				_Label2 = value;
			}
		}
		private global::System.Windows.Forms.Label _Label2;

		/// <summary>
		/// Entry 67, written to I8.3.
		/// </summary>
		internal virtual global::System.Windows.Forms.CheckBox P1
		{
			get { return _P1; }
			set
			{
				_P1 = value;
			}
		}
		private global::System.Windows.Forms.CheckBox _P1;

		internal virtual global::System.Windows.Forms.Label Label4
		{
			get { return _Label4; }
			set
			{
				_Label4 = value;
			}
		}
		private global::System.Windows.Forms.Label _Label4;

		/// <summary>
		/// Entry 68, written to I8.4.
		/// </summary>
		internal virtual global::System.Windows.Forms.CheckBox P2
		{
			get { return _P2; }
			set
			{
				_P2 = value;
			}
		}
		private global::System.Windows.Forms.CheckBox _P2;

		internal virtual global::System.Windows.Forms.Label Label6
		{
			get { return _Label6; }
			set
			{
				_Label6 = value;
			}
		}
		private global::System.Windows.Forms.Label _Label6;

		/// <summary>
		/// Entry 66, the first P checkbox in Inputs, written to I8.2.
		/// </summary>
		internal virtual global::System.Windows.Forms.CheckBox P0
		{
			get { return _P0; }
			set
			{
				_P0 = value;
			}
		}
		private global::System.Windows.Forms.CheckBox _P0;

		internal virtual global::System.Windows.Forms.Label Label177
		{
			get { return _Label177; }
			set
			{
				_Label177 = value;
			}
		}
		private global::System.Windows.Forms.Label _Label177;

		internal virtual global::System.Windows.Forms.Label BRswCycIC
		{
			get { return _BRswCycIC; }
			set
			{
				_BRswCycIC = value;
			}
		}
		private global::System.Windows.Forms.Label _BRswCycIC;

		internal virtual global::System.Windows.Forms.Label BLswCycIC
		{
			get { return _BLswCycIC; }
			set
			{
				_BLswCycIC = value;
			}
		}
		private global::System.Windows.Forms.Label _BLswCycIC;

		internal virtual global::System.Windows.Forms.Label BRswLIC
		{
			get { return _BRswLIC; }
			set
			{
				_BRswLIC = value;
			}
		}
		private global::System.Windows.Forms.Label _BRswLIC;

		internal virtual global::System.Windows.Forms.Label BLswLIC
		{
			get { return _BLswLIC; }
			set
			{
				_BLswLIC = value;
			}
		}
		private global::System.Windows.Forms.Label _BLswLIC;

		internal virtual global::System.Windows.Forms.Label BLJoyIC
		{
			get { return _BLJoyIC; }
			set
			{
				_BLJoyIC = value;
			}
		}
		private global::System.Windows.Forms.Label _BLJoyIC;

		internal virtual global::System.Windows.Forms.Label BRJoyIC
		{
			get { return _BRJoyIC; }
			set
			{
				_BRJoyIC = value;
			}
		}
		private global::System.Windows.Forms.Label _BRJoyIC;

		internal virtual global::System.Windows.Forms.Label Label234
		{
			get { return _Label234; }
			set
			{
				_Label234 = value;
			}
		}
		private global::System.Windows.Forms.Label _Label234;

		internal virtual global::System.Windows.Forms.Label Label249
		{
			get { return _Label249; }
			set
			{
				_Label249 = value;
			}
		}
		private global::System.Windows.Forms.Label _Label249;

		internal virtual global::System.Windows.Forms.Label Label251
		{
			get { return _Label251; }
			set
			{
				_Label251 = value;
			}
		}
		private global::System.Windows.Forms.Label _Label251;

		internal virtual global::System.Windows.Forms.Label Label254
		{
			get { return _Label254; }
			set
			{
				_Label254 = value;
			}
		}
		private global::System.Windows.Forms.Label _Label254;

		internal virtual global::System.Windows.Forms.Label Label260
		{
			get { return _Label260; }
			set
			{
				_Label260 = value;
			}
		}
		private global::System.Windows.Forms.Label _Label260;

		internal virtual global::System.Windows.Forms.Label Label262
		{
			get { return _Label262; }
			set
			{
				_Label262 = value;
			}
		}
		private global::System.Windows.Forms.Label _Label262;

		/// <summary>
		/// First picture of a two-position switch, entry 11 (I1.3). The constructor shows it at
		/// start.
		/// </summary>
		internal virtual global::System.Windows.Forms.PictureBox swCycIC_L
		{
			get { return _swCycIC_L; }
			set
			{

				_swCycIC_L = value;
			}
		}
		private global::System.Windows.Forms.PictureBox _swCycIC_L;

		/// <summary>
		/// Entry 12 (I1.4). A click on it wraps back to swCycIC_L, because (1 + 1) % 2 is 0.
		/// </summary>
		internal virtual global::System.Windows.Forms.PictureBox swCycIC_R
		{
			get { return _swCycIC_R; }
			set
			{

				_swCycIC_R = value;
			}
		}
		private global::System.Windows.Forms.PictureBox _swCycIC_R;

		/// <summary>
		/// Entry 9 (I1.1). It is shown at start as index 0 of its two-position set.
		/// </summary>
		internal virtual global::System.Windows.Forms.PictureBox swLIC_L
		{
			get { return _swLIC_L; }
			set
			{

				_swLIC_L = value;
			}
		}
		private global::System.Windows.Forms.PictureBox _swLIC_L;

		/// <summary>
		/// Entry 10 (I1.2). It alternates with swLIC_L on each click.
		/// </summary>
		internal virtual global::System.Windows.Forms.PictureBox swLIC_R
		{
			get { return _swLIC_R; }
			set
			{

				_swLIC_R = value;
			}
		}
		private global::System.Windows.Forms.PictureBox _swLIC_R;

		/// <summary>
		/// Index 2 of the three-picture IC joystick, entry 15 (I1.7). It is shown while the press
		/// was right of centre.
		/// </summary>
		internal virtual global::System.Windows.Forms.PictureBox JoyIC_R
		{
			get { return _JoyIC_R; }
			set
			{

				_JoyIC_R = value;
			}
		}
		private global::System.Windows.Forms.PictureBox _JoyIC_R;

		/// <summary>
		/// Index 0 of the IC joystick, entry 13 (I1.5). It is shown while the press was left of
		/// centre.
		/// </summary>
		internal virtual global::System.Windows.Forms.PictureBox JoyIC_L
		{
			get { return _JoyIC_L; }
			set
			{

				_JoyIC_L = value;
			}
		}
		private global::System.Windows.Forms.PictureBox _JoyIC_L;

		/// <summary>
		/// Centre picture of the IC joystick, entry 14 (I1.6). As set[1], its size defines the
		/// centre in Joystick_MouseDown, and MouseUp returns to it.
		/// </summary>
		internal virtual global::System.Windows.Forms.PictureBox JoyIC_C
		{
			get { return _JoyIC_C; }
			set
			{

				_JoyIC_C = value;
			}
		}
		private global::System.Windows.Forms.PictureBox _JoyIC_C;

		/// <summary>
		/// Index 1 of the fault lamp pair. Each tick shows it while output bit Q0.0 is set.
		/// </summary>
		internal virtual global::System.Windows.Forms.PictureBox LampFaultOn
		{
			get { return _LampFaultOn; }
			set
			{
				_LampFaultOn = value;
			}
		}
		private global::System.Windows.Forms.PictureBox _LampFaultOn;

		/// <summary>
		/// Index 1 of the heating lamp pair. It is shown while Q0.1 is set.
		/// </summary>
		internal virtual global::System.Windows.Forms.PictureBox LampHeatingOn
		{
			get { return _LampHeatingOn; }
			set
			{
				_LampHeatingOn = value;
			}
		}
		private global::System.Windows.Forms.PictureBox _LampHeatingOn;

		/// <summary>
		/// Entry 1 (I0.1). It reads 1 only from MouseDown to MouseUp, so a press shorter than one
		/// timer interval can go unseen.
		/// </summary>
		internal virtual global::System.Windows.Forms.Button Reset
		{
			get { return _Reset; }
			set
			{

				_Reset = value;
			}
		}
		private global::System.Windows.Forms.Button _Reset;

		/// <summary>
		/// Entry 0 (I0.0). As a CheckBox it latches, so the bit stays 1 until it is unchecked.
		/// </summary>
		internal virtual global::System.Windows.Forms.CheckBox ESD
		{
			get { return _ESD; }
			set
			{
				_ESD = value;
			}
		}
		private global::System.Windows.Forms.CheckBox _ESD;

		/// <summary>
		/// Entry 2 (I0.2). Like Reset, it is held in PressedButtons only while the mouse button is
		/// down.
		/// </summary>
		internal virtual global::System.Windows.Forms.Button TestLamp
		{
			get { return _TestLamp; }
			set
			{

				_TestLamp = value;
			}
		}
		private global::System.Windows.Forms.Button _TestLamp;

		/// <summary>
		/// Index 0 of the fault lamp pair, shown while Q0.0 is clear. A null read also lands here,
		/// because Convert.ToByte(null) gives 0.
		/// </summary>
		internal virtual global::System.Windows.Forms.PictureBox LampFaultOff
		{
			get { return _LampFaultOff; }
			set
			{
				_LampFaultOff = value;
			}
		}
		private global::System.Windows.Forms.PictureBox _LampFaultOff;

		/// <summary>
		/// Index 0 of the heating lamp pair, shown while Q0.1 is clear.
		/// </summary>
		internal virtual global::System.Windows.Forms.PictureBox LampHeatingOff
		{
			get { return _LampHeatingOff; }
			set
			{
				_LampHeatingOff = value;
			}
		}
		private global::System.Windows.Forms.PictureBox _LampHeatingOff;

		internal virtual global::System.Windows.Forms.Label BRswIC
		{
			get { return _BRswIC; }
			set
			{
				_BRswIC = value;
			}
		}
		private global::System.Windows.Forms.Label _BRswIC;

		internal virtual global::System.Windows.Forms.Label BCswIC
		{
			get { return _BCswIC; }
			set
			{
				_BCswIC = value;
			}
		}
		private global::System.Windows.Forms.Label _BCswIC;

		internal virtual global::System.Windows.Forms.Label BLswIC
		{
			get { return _BLswIC; }
			set
			{
				_BLswIC = value;
			}
		}
		private global::System.Windows.Forms.Label _BLswIC;

		/// <summary>
		/// Entry 3 (I0.3), the first switch bit. It is shown at start.
		/// </summary>
		internal virtual global::System.Windows.Forms.PictureBox swIC_L
		{
			get { return _swIC_L; }
			set
			{

				_swIC_L = value;
			}
		}
		private global::System.Windows.Forms.PictureBox _swIC_L;

		/// <summary>
		/// Entry 4 (I0.4). It is shown after one click from L.
		/// </summary>
		internal virtual global::System.Windows.Forms.PictureBox swIC_C
		{
			get { return _swIC_C; }
			set
			{

				_swIC_C = value;
			}
		}
		private global::System.Windows.Forms.PictureBox _swIC_C;

		/// <summary>
		/// Entry 5 (I0.5). A click here wraps back to L, because (2 + 1) % 3 is 0.
		/// </summary>
		internal virtual global::System.Windows.Forms.PictureBox swIC_R
		{
			get { return _swIC_R; }
			set
			{

				_swIC_R = value;
			}
		}
		private global::System.Windows.Forms.PictureBox _swIC_R;

		internal virtual global::System.Windows.Forms.Label BRswSIC
		{
			get { return _BRswSIC; }
			set
			{
				_BRswSIC = value;
			}
		}
		private global::System.Windows.Forms.Label _BRswSIC;

		internal virtual global::System.Windows.Forms.Label BLswSIC
		{
			get { return _BLswSIC; }
			set
			{
				_BLswSIC = value;
			}
		}
		private global::System.Windows.Forms.Label _BLswSIC;

		internal virtual global::System.Windows.Forms.Label Label25
		{
			get { return _Label25; }
			set
			{
				_Label25 = value;
			}
		}
		private global::System.Windows.Forms.Label _Label25;

		/// <summary>
		/// Entry 6 (I0.6). It is shown at start.
		/// </summary>
		internal virtual global::System.Windows.Forms.PictureBox swSIC_L
		{
			get { return _swSIC_L; }
			set
			{

				_swSIC_L = value;
			}
		}
		private global::System.Windows.Forms.PictureBox _swSIC_L;

		/// <summary>
		/// Entry 8 (I1.0), the first bit of input byte 1.
		/// </summary>
		internal virtual global::System.Windows.Forms.PictureBox swSIC_R
		{
			get { return _swSIC_R; }
			set
			{

				_swSIC_R = value;
			}
		}
		private global::System.Windows.Forms.PictureBox _swSIC_R;

		internal virtual global::System.Windows.Forms.Label BRswSB12
		{
			get { return _BRswSB12; }
			set
			{
				_BRswSB12 = value;
			}
		}
		private global::System.Windows.Forms.Label _BRswSB12;

		internal virtual global::System.Windows.Forms.Label BCswSB12
		{
			get { return _BCswSB12; }
			set
			{
				_BCswSB12 = value;
			}
		}
		private global::System.Windows.Forms.Label _BCswSB12;

		internal virtual global::System.Windows.Forms.Label BLswSB12
		{
			get { return _BLswSB12; }
			set
			{
				_BLswSB12 = value;
			}
		}
		private global::System.Windows.Forms.Label _BLswSB12;

		/// <summary>
		/// Fourth position of a four-position switch, entry 19 (I2.3). A click here wraps back to
		/// swSB12_L, because (3 + 1) % 4 is 0.
		/// </summary>
		internal virtual global::System.Windows.Forms.PictureBox swSB12_W
		{
			get { return _swSB12_W; }
			set
			{
				_swSB12_W = value;
			}
		}
		private global::System.Windows.Forms.PictureBox _swSB12_W;

		internal virtual global::System.Windows.Forms.Label BWswSB12
		{
			get { return _BWswSB12; }
			set
			{
				_BWswSB12 = value;
			}
		}
		private global::System.Windows.Forms.Label _BWswSB12;

		/// <summary>
		/// Entry 16 (I2.0), the first bit of input byte 2. It is shown at start.
		/// </summary>
		internal virtual global::System.Windows.Forms.PictureBox swSB12_L
		{
			get { return _swSB12_L; }
			set
			{

				_swSB12_L = value;
			}
		}
		private global::System.Windows.Forms.PictureBox _swSB12_L;

		/// <summary>
		/// Entry 17 (I2.1).
		/// </summary>
		internal virtual global::System.Windows.Forms.PictureBox swSB12_C
		{
			get { return _swSB12_C; }
			set
			{

				_swSB12_C = value;
			}
		}
		private global::System.Windows.Forms.PictureBox _swSB12_C;

		/// <summary>
		/// Entry 18 (I2.2). A click moves on to swSB12_W rather than back to L.
		/// </summary>
		internal virtual global::System.Windows.Forms.PictureBox swSB12_R
		{
			get { return _swSB12_R; }
			set
			{

				_swSB12_R = value;
			}
		}
		private global::System.Windows.Forms.PictureBox _swSB12_R;

		internal virtual global::System.Windows.Forms.Label BUJoySB12
		{
			get { return _BUJoySB12; }
			set
			{
				_BUJoySB12 = value;
			}
		}
		private global::System.Windows.Forms.Label _BUJoySB12;

		internal virtual global::System.Windows.Forms.Label BLJoySB12
		{
			get { return _BLJoySB12; }
			set
			{
				_BLJoySB12 = value;
			}
		}
		private global::System.Windows.Forms.Label _BLJoySB12;

		internal virtual global::System.Windows.Forms.Label BDJoySB12
		{
			get { return _BDJoySB12; }
			set
			{
				_BDJoySB12 = value;
			}
		}
		private global::System.Windows.Forms.Label _BDJoySB12;

		/// <summary>
		/// Index 3 of the five-picture SB12 joystick, entry 25 (I3.1). It is shown while the press
		/// was above centre and farther vertically than horizontally.
		/// </summary>
		internal virtual global::System.Windows.Forms.PictureBox JoySB12_U
		{
			get { return _JoySB12_U; }
			set
			{

				_JoySB12_U = value;
			}
		}
		private global::System.Windows.Forms.PictureBox _JoySB12_U;

		/// <summary>
		/// Index 2 of the SB12 joystick, entry 24 (I3.0).
		/// </summary>
		internal virtual global::System.Windows.Forms.PictureBox JoySB12_R
		{
			get { return _JoySB12_R; }
			set
			{

				_JoySB12_R = value;
			}
		}
		private global::System.Windows.Forms.PictureBox _JoySB12_R;

		/// <summary>
		/// Index 4 of the SB12 joystick, entry 26 (I3.2). It is shown for presses below centre that
		/// are mainly vertical.
		/// </summary>
		internal virtual global::System.Windows.Forms.PictureBox JoySB12_D
		{
			get { return _JoySB12_D; }
			set
			{

				_JoySB12_D = value;
			}
		}
		private global::System.Windows.Forms.PictureBox _JoySB12_D;

		/// <summary>
		/// Index 0 of the SB12 joystick, entry 22 (I2.6).
		/// </summary>
		internal virtual global::System.Windows.Forms.PictureBox JoySB12_L
		{
			get { return _JoySB12_L; }
			set
			{

				_JoySB12_L = value;
			}
		}
		private global::System.Windows.Forms.PictureBox _JoySB12_L;

		/// <summary>
		/// Centre of the SB12 joystick, entry 23 (I2.7). Its size defines the centre for all five
		/// pictures.
		/// </summary>
		internal virtual global::System.Windows.Forms.PictureBox JoySB12_C
		{
			get { return _JoySB12_C; }
			set
			{

				_JoySB12_C = value;
			}
		}
		private global::System.Windows.Forms.PictureBox _JoySB12_C;

		internal virtual global::System.Windows.Forms.Label Label63
		{
			get { return _Label63; }
			set
			{
				_Label63 = value;
			}
		}
		private global::System.Windows.Forms.Label _Label63;

		/// <summary>
		/// Entry 57 (I7.1), the first of the station buttons.
		/// </summary>
		internal virtual global::System.Windows.Forms.Button SB12_home
		{
			get { return _SB12_home; }
			set
			{

				_SB12_home = value;
			}
		}
		private global::System.Windows.Forms.Button _SB12_home;

		internal virtual global::System.Windows.Forms.Label BRJoySB12
		{
			get { return _BRJoySB12; }
			set
			{
				_BRJoySB12 = value;
			}
		}
		private global::System.Windows.Forms.Label _BRJoySB12;

		internal virtual global::System.Windows.Forms.Label BLJoyLC
		{
			get { return _BLJoyLC; }
			set
			{
				_BLJoyLC = value;
			}
		}
		private global::System.Windows.Forms.Label _BLJoyLC;

		/// <summary>
		/// Entry 56 (I7.0), the last picture in Inputs.
		/// </summary>
		internal virtual global::System.Windows.Forms.PictureBox JoyLC_R
		{
			get { return _JoyLC_R; }
			set
			{

				_JoyLC_R = value;
			}
		}
		private global::System.Windows.Forms.PictureBox _JoyLC_R;

		/// <summary>
		/// Index 0 of the three-picture LC joystick, entry 54 (I6.6). Vertical presses never select
		/// U or D here, because the set has no such pictures.
		/// </summary>
		internal virtual global::System.Windows.Forms.PictureBox JoyLC_L
		{
			get { return _JoyLC_L; }
			set
			{

				_JoyLC_L = value;
			}
		}
		private global::System.Windows.Forms.PictureBox _JoyLC_L;

		/// <summary>
		/// Centre of the LC joystick, entry 55 (I6.7).
		/// </summary>
		internal virtual global::System.Windows.Forms.PictureBox JoyLC_C
		{
			get { return _JoyLC_C; }
			set
			{

				_JoyLC_C = value;
			}
		}
		private global::System.Windows.Forms.PictureBox _JoyLC_C;

		internal virtual global::System.Windows.Forms.Label BRJoyLC
		{
			get { return _BRJoyLC; }
			set
			{
				_BRJoyLC = value;
			}
		}
		private global::System.Windows.Forms.Label _BRJoyLC;

		internal virtual global::System.Windows.Forms.Label Label97
		{
			get { return _Label97; }
			set
			{
				_Label97 = value;
			}
		}
		private global::System.Windows.Forms.Label _Label97;

		internal virtual global::System.Windows.Forms.Button Button7
		{
			get { return _Button7; }
			set
			{
				_Button7 = value;
			}
		}
		private global::System.Windows.Forms.Button _Button7;

		internal virtual global::System.Windows.Forms.Label Label98
		{
			get { return _Label98; }
			set
			{
				_Label98 = value;
			}
		}
		private global::System.Windows.Forms.Label _Label98;

		internal virtual global::System.Windows.Forms.Button Button8
		{
			get { return _Button8; }
			set
			{
				_Button8 = value;
			}
		}
		private global::System.Windows.Forms.Button _Button8;

		internal virtual global::System.Windows.Forms.Label Label100
		{
			get { return _Label100; }
			set
			{
				_Label100 = value;
			}
		}
		private global::System.Windows.Forms.Label _Label100;

		internal virtual global::System.Windows.Forms.Button Button10
		{
			get { return _Button10; }
			set
			{
				_Button10 = value;
			}
		}
		private global::System.Windows.Forms.Button _Button10;

		internal virtual global::System.Windows.Forms.Label Label99
		{
			get { return _Label99; }
			set
			{
				_Label99 = value;
			}
		}
		private global::System.Windows.Forms.Label _Label99;

		internal virtual global::System.Windows.Forms.Button Button9
		{
			get { return _Button9; }
			set
			{
				_Button9 = value;
			}
		}
		private global::System.Windows.Forms.Button _Button9;

		internal virtual global::System.Windows.Forms.Label Label104
		{
			get { return _Label104; }
			set
			{
				_Label104 = value;
			}
		}
		private global::System.Windows.Forms.Label _Label104;

		internal virtual global::System.Windows.Forms.Button Button14
		{
			get { return _Button14; }
			set
			{
				_Button14 = value;
			}
		}
		private global::System.Windows.Forms.Button _Button14;

		internal virtual global::System.Windows.Forms.Label Label103
		{
			get { return _Label103; }
			set
			{
				_Label103 = value;
			}
		}
		private global::System.Windows.Forms.Label _Label103;

		internal virtual global::System.Windows.Forms.Button Button13
		{
			get { return _Button13; }
			set
			{
				_Button13 = value;
			}
		}
		private global::System.Windows.Forms.Button _Button13;

		internal virtual global::System.Windows.Forms.Label Label102
		{
			get { return _Label102; }
			set
			{
				_Label102 = value;
			}
		}
		private global::System.Windows.Forms.Label _Label102;

		internal virtual global::System.Windows.Forms.Button Button12
		{
			get { return _Button12; }
			set
			{
				_Button12 = value;
			}
		}
		private global::System.Windows.Forms.Button _Button12;

		internal virtual global::System.Windows.Forms.Label Label101
		{
			get { return _Label101; }
			set
			{
				_Label101 = value;
			}
		}
		private global::System.Windows.Forms.Label _Label101;

		internal virtual global::System.Windows.Forms.Button Button11
		{
			get { return _Button11; }
			set
			{
				_Button11 = value;
			}
		}
		private global::System.Windows.Forms.Button _Button11;

		internal virtual global::System.Windows.Forms.Label Label105
		{
			get { return _Label105; }
			set
			{
				_Label105 = value;
			}
		}
		private global::System.Windows.Forms.Label _Label105;

		internal virtual global::System.Windows.Forms.Button Button15
		{
			get { return _Button15; }
			set
			{
				_Button15 = value;
			}
		}
		private global::System.Windows.Forms.Button _Button15;

		internal virtual global::System.Windows.Forms.Label BRswLC
		{
			get { return _BRswLC; }
			set
			{
				_BRswLC = value;
			}
		}
		private global::System.Windows.Forms.Label _BRswLC;

		internal virtual global::System.Windows.Forms.Label BLswLC
		{
			get { return _BLswLC; }
			set
			{
				_BLswLC = value;
			}
		}
		private global::System.Windows.Forms.Label _BLswLC;

		/// <summary>
		/// Entry 49 (I6.1). It is shown at start.
		/// </summary>
		internal virtual global::System.Windows.Forms.PictureBox swLC_L
		{
			get { return _swLC_L; }
			set
			{

				_swLC_L = value;
			}
		}
		private global::System.Windows.Forms.PictureBox _swLC_L;

		/// <summary>
		/// Entry 50 (I6.2).
		/// </summary>
		internal virtual global::System.Windows.Forms.PictureBox swLC_C
		{
			get { return _swLC_C; }
			set
			{

				_swLC_C = value;
			}
		}
		private global::System.Windows.Forms.PictureBox _swLC_C;

		/// <summary>
		/// Entry 51 (I6.3). A click wraps back to swLC_L.
		/// </summary>
		internal virtual global::System.Windows.Forms.PictureBox swLC_R
		{
			get { return _swLC_R; }
			set
			{

				_swLC_R = value;
			}
		}
		private global::System.Windows.Forms.PictureBox _swLC_R;

		internal virtual global::System.Windows.Forms.Label BCswLC
		{
			get { return _BCswLC; }
			set
			{
				_BCswLC = value;
			}
		}
		private global::System.Windows.Forms.Label _BCswLC;

		internal virtual global::System.Windows.Forms.Label Label122
		{
			get { return _Label122; }
			set
			{
				_Label122 = value;
			}
		}
		private global::System.Windows.Forms.Label _Label122;

		/// <summary>
		/// Entry 58 (I7.2). It is 1 only while held.
		/// </summary>
		internal virtual global::System.Windows.Forms.Button SB12_start
		{
			get { return _SB12_start; }
			set
			{

				_SB12_start = value;
			}
		}
		private global::System.Windows.Forms.Button _SB12_start;

		/// <summary>
		/// Entry 59 (I7.3). It is 1 only while held.
		/// </summary>
		internal virtual global::System.Windows.Forms.Button SB12_stop
		{
			get { return _SB12_stop; }
			set
			{

				_SB12_stop = value;
			}
		}
		private global::System.Windows.Forms.Button _SB12_stop;

		internal virtual global::System.Windows.Forms.Label BRswCycSB12
		{
			get { return _BRswCycSB12; }
			set
			{
				_BRswCycSB12 = value;
			}
		}
		private global::System.Windows.Forms.Label _BRswCycSB12;

		internal virtual global::System.Windows.Forms.Label BLswCycSB12
		{
			get { return _BLswCycSB12; }
			set
			{
				_BLswCycSB12 = value;
			}
		}
		private global::System.Windows.Forms.Label _BLswCycSB12;

		/// <summary>
		/// Entry 20 (I2.4). It is shown at start.
		/// </summary>
		internal virtual global::System.Windows.Forms.PictureBox swCycSB12_L
		{
			get { return _swCycSB12_L; }
			set
			{
				_swCycSB12_L = value;
			}
		}
		private global::System.Windows.Forms.PictureBox _swCycSB12_L;

		/// <summary>
		/// Entry 21 (I2.5).
		/// </summary>
		internal virtual global::System.Windows.Forms.PictureBox swCycSB12_R
		{
			get { return _swCycSB12_R; }
			set
			{
				_swCycSB12_R = value;
			}
		}
		private global::System.Windows.Forms.PictureBox _swCycSB12_R;

		internal virtual global::System.Windows.Forms.Label Label131
		{
			get { return _Label131; }
			set
			{
				_Label131 = value;
			}
		}
		private global::System.Windows.Forms.Label _Label131;

		internal virtual global::System.Windows.Forms.Label Label130
		{
			get { return _Label130; }
			set
			{
				_Label130 = value;
			}
		}
		private global::System.Windows.Forms.Label _Label130;

		internal virtual global::System.Windows.Forms.Label Label85
		{
			get { return _Label85; }
			set
			{
				_Label85 = value;
			}
		}
		private global::System.Windows.Forms.Label _Label85;

		internal virtual global::System.Windows.Forms.Label Label82
		{
			get { return _Label82; }
			set
			{
				_Label82 = value;
			}
		}
		private global::System.Windows.Forms.Label _Label82;

		internal virtual global::System.Windows.Forms.Panel Panel1
		{
			get { return _Panel1; }
			set
			{
				_Panel1 = value;
			}
		}
		private global::System.Windows.Forms.Panel _Panel1;

		internal virtual global::System.Windows.Forms.Panel Panel24
		{
			get { return _Panel24; }
			set
			{
				_Panel24 = value;
			}
		}
		private global::System.Windows.Forms.Panel _Panel24;

		internal virtual global::System.Windows.Forms.Panel Panel23
		{
			get { return _Panel23; }
			set
			{
				_Panel23 = value;
			}
		}
		private global::System.Windows.Forms.Panel _Panel23;

		internal virtual global::System.Windows.Forms.Panel Panel22
		{
			get { return _Panel22; }
			set
			{
				_Panel22 = value;
			}
		}
		private global::System.Windows.Forms.Panel _Panel22;

		/// <summary>
		/// Entry 53 (I6.5).
		/// </summary>
		internal virtual global::System.Windows.Forms.PictureBox swCycLC_R
		{
			get { return _swCycLC_R; }
			set
			{
				_swCycLC_R = value;
			}
		}
		private global::System.Windows.Forms.PictureBox _swCycLC_R;

		/// <summary>
		/// Entry 52 (I6.4). It is shown at start.
		/// </summary>
		internal virtual global::System.Windows.Forms.PictureBox swCycLC_L
		{
			get { return _swCycLC_L; }
			set
			{
				_swCycLC_L = value;
			}
		}
		private global::System.Windows.Forms.PictureBox _swCycLC_L;

		internal virtual global::System.Windows.Forms.Label BLswCycLC
		{
			get { return _BLswCycLC; }
			set
			{
				_BLswCycLC = value;
			}
		}
		private global::System.Windows.Forms.Label _BLswCycLC;

		internal virtual global::System.Windows.Forms.Label BRswCycLC
		{
			get { return _BRswCycLC; }
			set
			{
				_BRswCycLC = value;
			}
		}
		private global::System.Windows.Forms.Label _BRswCycLC;

		internal virtual global::System.Windows.Forms.Panel Panel21
		{
			get { return _Panel21; }
			set
			{
				_Panel21 = value;
			}
		}
		private global::System.Windows.Forms.Panel _Panel21;

		internal virtual global::System.Windows.Forms.Label Label70
		{
			get { return _Label70; }
			set
			{
				_Label70 = value;
			}
		}
		private global::System.Windows.Forms.Label _Label70;

		internal virtual global::System.Windows.Forms.Label BRswPS12
		{
			get { return _BRswPS12; }
			set
			{
				_BRswPS12 = value;
			}
		}
		private global::System.Windows.Forms.Label _BRswPS12;

		internal virtual global::System.Windows.Forms.Label BCswPS12
		{
			get { return _BCswPS12; }
			set
			{
				_BCswPS12 = value;
			}
		}
		private global::System.Windows.Forms.Label _BCswPS12;

		internal virtual global::System.Windows.Forms.Label BLswPS12
		{
			get { return _BLswPS12; }
			set
			{
				_BLswPS12 = value;
			}
		}
		private global::System.Windows.Forms.Label _BLswPS12;

		/// <summary>
		/// Entry 41 (I5.1). A click wraps back to swPS12_L.
		/// </summary>
		internal virtual global::System.Windows.Forms.PictureBox swPS12_W
		{
			get { return _swPS12_W; }
			set
			{
				_swPS12_W = value;
			}
		}
		private global::System.Windows.Forms.PictureBox _swPS12_W;

		internal virtual global::System.Windows.Forms.Label BWswPS12
		{
			get { return _BWswPS12; }
			set
			{
				_BWswPS12 = value;
			}
		}
		private global::System.Windows.Forms.Label _BWswPS12;

		/// <summary>
		/// Entry 38 (I4.6). It is shown at start.
		/// </summary>
		internal virtual global::System.Windows.Forms.PictureBox swPS12_L
		{
			get { return _swPS12_L; }
			set
			{

				_swPS12_L = value;
			}
		}
		private global::System.Windows.Forms.PictureBox _swPS12_L;

		/// <summary>
		/// Entry 43 (I5.3).
		/// </summary>
		internal virtual global::System.Windows.Forms.PictureBox swCycPS12_R
		{
			get { return _swCycPS12_R; }
			set
			{
				_swCycPS12_R = value;
			}
		}
		private global::System.Windows.Forms.PictureBox _swCycPS12_R;

		/// <summary>
		/// Entry 39, the top bit of input byte 4 (I4.7).
		/// </summary>
		internal virtual global::System.Windows.Forms.PictureBox swPS12_C
		{
			get { return _swPS12_C; }
			set
			{

				_swPS12_C = value;
			}
		}
		private global::System.Windows.Forms.PictureBox _swPS12_C;

		/// <summary>
		/// Entry 42 (I5.2). It is shown at start.
		/// </summary>
		internal virtual global::System.Windows.Forms.PictureBox swCycPS12_L
		{
			get { return _swCycPS12_L; }
			set
			{
				_swCycPS12_L = value;
			}
		}
		private global::System.Windows.Forms.PictureBox _swCycPS12_L;

		/// <summary>
		/// Entry 40, the first bit of input byte 5 (I5.0).
		/// </summary>
		internal virtual global::System.Windows.Forms.PictureBox swPS12_R
		{
			get { return _swPS12_R; }
			set
			{

				_swPS12_R = value;
			}
		}
		private global::System.Windows.Forms.PictureBox _swPS12_R;

		internal virtual global::System.Windows.Forms.Label BLswCycPS12
		{
			get { return _BLswCycPS12; }
			set
			{
				_BLswCycPS12 = value;
			}
		}
		private global::System.Windows.Forms.Label _BLswCycPS12;

		internal virtual global::System.Windows.Forms.Label BUJoyPS12
		{
			get { return _BUJoyPS12; }
			set
			{
				_BUJoyPS12 = value;
			}
		}
		private global::System.Windows.Forms.Label _BUJoyPS12;

		internal virtual global::System.Windows.Forms.Label BRswCycPS12
		{
			get { return _BRswCycPS12; }
			set
			{
				_BRswCycPS12 = value;
			}
		}
		private global::System.Windows.Forms.Label _BRswCycPS12;

		internal virtual global::System.Windows.Forms.Label BLJoyPS12
		{
			get { return _BLJoyPS12; }
			set
			{
				_BLJoyPS12 = value;
			}
		}
		private global::System.Windows.Forms.Label _BLJoyPS12;

		/// <summary>
		/// Entry 65 (I8.1), the last of the station buttons.
		/// </summary>
		internal virtual global::System.Windows.Forms.Button PS12_stop
		{
			get { return _PS12_stop; }
			set
			{

				_PS12_stop = value;
			}
		}
		private global::System.Windows.Forms.Button _PS12_stop;

		internal virtual global::System.Windows.Forms.Label BDJoyPS12
		{
			get { return _BDJoyPS12; }
			set
			{
				_BDJoyPS12 = value;
			}
		}
		private global::System.Windows.Forms.Label _BDJoyPS12;

		/// <summary>
		/// Entry 64, the first bit of input byte 8 (I8.0).
		/// </summary>
		internal virtual global::System.Windows.Forms.Button PS12_start
		{
			get { return _PS12_start; }
			set
			{

				_PS12_start = value;
			}
		}
		private global::System.Windows.Forms.Button _PS12_start;

		/// <summary>
		/// Index 3 of the PS12 joystick, entry 47 (I5.7).
		/// </summary>
		internal virtual global::System.Windows.Forms.PictureBox JoyPS12_U
		{
			get { return _JoyPS12_U; }
			set
			{

				_JoyPS12_U = value;
			}
		}
		private global::System.Windows.Forms.PictureBox _JoyPS12_U;

		internal virtual global::System.Windows.Forms.Label Label109
		{
			get { return _Label109; }
			set
			{
				_Label109 = value;
			}
		}
		private global::System.Windows.Forms.Label _Label109;

		/// <summary>
		/// Index 2 of the PS12 joystick, entry 46 (I5.6).
		/// </summary>
		internal virtual global::System.Windows.Forms.PictureBox JoyPS12_R
		{
			get { return _JoyPS12_R; }
			set
			{

				_JoyPS12_R = value;
			}
		}
		private global::System.Windows.Forms.PictureBox _JoyPS12_R;

		/// <summary>
		/// Index 4 of the PS12 joystick, entry 48, the first bit of input byte 6 (I6.0).
		/// </summary>
		internal virtual global::System.Windows.Forms.PictureBox JoyPS12_D
		{
			get { return _JoyPS12_D; }
			set
			{

				_JoyPS12_D = value;
			}
		}
		private global::System.Windows.Forms.PictureBox _JoyPS12_D;

		/// <summary>
		/// Index 0 of the PS12 joystick, entry 44 (I5.4).
		/// </summary>
		internal virtual global::System.Windows.Forms.PictureBox JoyPS12_L
		{
			get { return _JoyPS12_L; }
			set
			{

				_JoyPS12_L = value;
			}
		}
		private global::System.Windows.Forms.PictureBox _JoyPS12_L;

		/// <summary>
		/// Centre of the PS12 joystick, entry 45 (I5.5).
		/// </summary>
		internal virtual global::System.Windows.Forms.PictureBox JoyPS12_C
		{
			get { return _JoyPS12_C; }
			set
			{

				_JoyPS12_C = value;
			}
		}
		private global::System.Windows.Forms.PictureBox _JoyPS12_C;

		internal virtual global::System.Windows.Forms.Label Label117
		{
			get { return _Label117; }
			set
			{
				_Label117 = value;
			}
		}
		private global::System.Windows.Forms.Label _Label117;

		/// <summary>
		/// Entry 63, the top bit of input byte 7 (I7.7).
		/// </summary>
		internal virtual global::System.Windows.Forms.Button PS12_home
		{
			get { return _PS12_home; }
			set
			{

				_PS12_home = value;
			}
		}
		private global::System.Windows.Forms.Button _PS12_home;

		internal virtual global::System.Windows.Forms.Label BRJoyPS12
		{
			get { return _BRJoyPS12; }
			set
			{
				_BRJoyPS12 = value;
			}
		}
		private global::System.Windows.Forms.Label _BRJoyPS12;

		internal virtual global::System.Windows.Forms.Panel Panel20
		{
			get { return _Panel20; }
			set
			{
				_Panel20 = value;
			}
		}
		private global::System.Windows.Forms.Panel _Panel20;

		internal virtual global::System.Windows.Forms.Label Label49
		{
			get { return _Label49; }
			set
			{
				_Label49 = value;
			}
		}
		private global::System.Windows.Forms.Label _Label49;

		internal virtual global::System.Windows.Forms.Label BRswSB34
		{
			get { return _BRswSB34; }
			set
			{
				_BRswSB34 = value;
			}
		}
		private global::System.Windows.Forms.Label _BRswSB34;

		internal virtual global::System.Windows.Forms.Label BCswSB34
		{
			get { return _BCswSB34; }
			set
			{
				_BCswSB34 = value;
			}
		}
		private global::System.Windows.Forms.Label _BCswSB34;

		internal virtual global::System.Windows.Forms.Label BLswSB34
		{
			get { return _BLswSB34; }
			set
			{
				_BLswSB34 = value;
			}
		}
		private global::System.Windows.Forms.Label _BLswSB34;

		/// <summary>
		/// Entry 30 (I3.6). A click wraps back to swSB34_L.
		/// </summary>
		internal virtual global::System.Windows.Forms.PictureBox swSB34_W
		{
			get { return _swSB34_W; }
			set
			{
				_swSB34_W = value;
			}
		}
		private global::System.Windows.Forms.PictureBox _swSB34_W;

		internal virtual global::System.Windows.Forms.Label BWswSB34
		{
			get { return _BWswSB34; }
			set
			{
				_BWswSB34 = value;
			}
		}
		private global::System.Windows.Forms.Label _BWswSB34;

		/// <summary>
		/// Entry 27 (I3.3). It is shown at start.
		/// </summary>
		internal virtual global::System.Windows.Forms.PictureBox swSB34_L
		{
			get { return _swSB34_L; }
			set
			{

				_swSB34_L = value;
			}
		}
		private global::System.Windows.Forms.PictureBox _swSB34_L;

		/// <summary>
		/// Entry 32, the first bit of input byte 4 (I4.0).
		/// </summary>
		internal virtual global::System.Windows.Forms.PictureBox swCycSB34_R
		{
			get { return _swCycSB34_R; }
			set
			{
				_swCycSB34_R = value;
			}
		}
		private global::System.Windows.Forms.PictureBox _swCycSB34_R;

		/// <summary>
		/// Entry 28 (I3.4).
		/// </summary>
		internal virtual global::System.Windows.Forms.PictureBox swSB34_C
		{
			get { return _swSB34_C; }
			set
			{

				_swSB34_C = value;
			}
		}
		private global::System.Windows.Forms.PictureBox _swSB34_C;

		/// <summary>
		/// Entry 31 (I3.7). It is shown at start.
		/// </summary>
		internal virtual global::System.Windows.Forms.PictureBox swCycSB34_L
		{
			get { return _swCycSB34_L; }
			set
			{
				_swCycSB34_L = value;
			}
		}
		private global::System.Windows.Forms.PictureBox _swCycSB34_L;

		/// <summary>
		/// Entry 29 (I3.5).
		/// </summary>
		internal virtual global::System.Windows.Forms.PictureBox swSB34_R
		{
			get { return _swSB34_R; }
			set
			{

				_swSB34_R = value;
			}
		}
		private global::System.Windows.Forms.PictureBox _swSB34_R;

		internal virtual global::System.Windows.Forms.Label BLswCycSB34
		{
			get { return _BLswCycSB34; }
			set
			{
				_BLswCycSB34 = value;
			}
		}
		private global::System.Windows.Forms.Label _BLswCycSB34;

		internal virtual global::System.Windows.Forms.Label BUJoySB34
		{
			get { return _BUJoySB34; }
			set
			{
				_BUJoySB34 = value;
			}
		}
		private global::System.Windows.Forms.Label _BUJoySB34;

		internal virtual global::System.Windows.Forms.Label BRswCycSB34
		{
			get { return _BRswCycSB34; }
			set
			{
				_BRswCycSB34 = value;
			}
		}
		private global::System.Windows.Forms.Label _BRswCycSB34;

		internal virtual global::System.Windows.Forms.Label BLJoySB34
		{
			get { return _BLJoySB34; }
			set
			{
				_BLJoySB34 = value;
			}
		}
		private global::System.Windows.Forms.Label _BLJoySB34;

		/// <summary>
		/// Entry 62 (I7.6).
		/// </summary>
		internal virtual global::System.Windows.Forms.Button SB34_stop
		{
			get { return _SB34_stop; }
			set
			{

				_SB34_stop = value;
			}
		}
		private global::System.Windows.Forms.Button _SB34_stop;

		internal virtual global::System.Windows.Forms.Label BDJoySB34
		{
			get { return _BDJoySB34; }
			set
			{
				_BDJoySB34 = value;
			}
		}
		private global::System.Windows.Forms.Label _BDJoySB34;

		/// <summary>
		/// Entry 61 (I7.5).
		/// </summary>
		internal virtual global::System.Windows.Forms.Button SB34_start
		{
			get { return _SB34_start; }
			set
			{

				_SB34_start = value;
			}
		}
		private global::System.Windows.Forms.Button _SB34_start;

		/// <summary>
		/// Index 3 of the SB34 joystick, entry 36 (I4.4).
		/// </summary>
		internal virtual global::System.Windows.Forms.PictureBox JoySB34_U
		{
			get { return _JoySB34_U; }
			set
			{

				_JoySB34_U = value;
			}
		}
		private global::System.Windows.Forms.PictureBox _JoySB34_U;

		internal virtual global::System.Windows.Forms.Label Label67
		{
			get { return _Label67; }
			set
			{
				_Label67 = value;
			}
		}
		private global::System.Windows.Forms.Label _Label67;

		/// <summary>
		/// Index 2 of the SB34 joystick, entry 35 (I4.3).
		/// </summary>
		internal virtual global::System.Windows.Forms.PictureBox JoySB34_R
		{
			get { return _JoySB34_R; }
			set
			{

				_JoySB34_R = value;
			}
		}
		private global::System.Windows.Forms.PictureBox _JoySB34_R;

		/// <summary>
		/// Index 4 of the SB34 joystick, entry 37 (I4.5).
		/// </summary>
		internal virtual global::System.Windows.Forms.PictureBox JoySB34_D
		{
			get { return _JoySB34_D; }
			set
			{

				_JoySB34_D = value;
			}
		}
		private global::System.Windows.Forms.PictureBox _JoySB34_D;

		/// <summary>
		/// Index 0 of the SB34 joystick, entry 33 (I4.1).
		/// </summary>
		internal virtual global::System.Windows.Forms.PictureBox JoySB34_L
		{
			get { return _JoySB34_L; }
			set
			{

				_JoySB34_L = value;
			}
		}
		private global::System.Windows.Forms.PictureBox _JoySB34_L;

		/// <summary>
		/// Centre of the SB34 joystick, entry 34 (I4.2).
		/// </summary>
		internal virtual global::System.Windows.Forms.PictureBox JoySB34_C
		{
			get { return _JoySB34_C; }
			set
			{

				_JoySB34_C = value;
			}
		}
		private global::System.Windows.Forms.PictureBox _JoySB34_C;

		internal virtual global::System.Windows.Forms.Label Label68
		{
			get { return _Label68; }
			set
			{
				_Label68 = value;
			}
		}
		private global::System.Windows.Forms.Label _Label68;

		/// <summary>
		/// Entry 60 (I7.4).
		/// </summary>
		internal virtual global::System.Windows.Forms.Button SB34_home
		{
			get { return _SB34_home; }
			set
			{

				_SB34_home = value;
			}
		}
		private global::System.Windows.Forms.Button _SB34_home;

		internal virtual global::System.Windows.Forms.Label BRJoySB34
		{
			get { return _BRJoySB34; }
			set
			{
				_BRJoySB34 = value;
			}
		}
		private global::System.Windows.Forms.Label _BRJoySB34;

		internal virtual global::System.Windows.Forms.Panel Panel19
		{
			get { return _Panel19; }
			set
			{
				_Panel19 = value;
			}
		}
		private global::System.Windows.Forms.Panel _Panel19;

		internal virtual global::System.Windows.Forms.Label Label48
		{
			get { return _Label48; }
			set
			{
				_Label48 = value;
			}
		}
		private global::System.Windows.Forms.Label _Label48;

		internal virtual global::System.Windows.Forms.Panel Panel25
		{
			get { return _Panel25; }
			set
			{
				_Panel25 = value;
			}
		}
		private global::System.Windows.Forms.Panel _Panel25;

		internal virtual global::System.Windows.Forms.Panel Panel26
		{
			get { return _Panel26; }
			set
			{
				_Panel26 = value;
			}
		}
		private global::System.Windows.Forms.Panel _Panel26;

		internal virtual global::System.Windows.Forms.Label Label83
		{
			get { return _Label83; }
			set
			{
				_Label83 = value;
			}
		}
		private global::System.Windows.Forms.Label _Label83;

		/// <summary>
		/// Entry 93 (I11.5).
		/// </summary>
		internal virtual global::System.Windows.Forms.CheckBox P27
		{
			get { return _P27; }
			set
			{
				_P27 = value;
			}
		}
		private global::System.Windows.Forms.CheckBox _P27;

		internal virtual global::System.Windows.Forms.Label Label88
		{
			get { return _Label88; }
			set
			{
				_Label88 = value;
			}
		}
		private global::System.Windows.Forms.Label _Label88;

		/// <summary>
		/// Entry 95, the top bit of input byte 11 (I11.7).
		/// </summary>
		internal virtual global::System.Windows.Forms.CheckBox P30
		{
			get { return _P30; }
			set
			{
				_P30 = value;
			}
		}
		private global::System.Windows.Forms.CheckBox _P30;

		internal virtual global::System.Windows.Forms.Panel Panel27
		{
			get { return _Panel27; }
			set
			{
				_Panel27 = value;
			}
		}
		private global::System.Windows.Forms.Panel _Panel27;

		internal virtual global::System.Windows.Forms.Label Label106
		{
			get { return _Label106; }
			set
			{
				_Label106 = value;
			}
		}
		private global::System.Windows.Forms.Label _Label106;

		/// <summary>
		/// Entry 90 (I11.2).
		/// </summary>
		internal virtual global::System.Windows.Forms.CheckBox P23
		{
			get { return _P23; }
			set
			{
				_P23 = value;
			}
		}
		private global::System.Windows.Forms.CheckBox _P23;

		internal virtual global::System.Windows.Forms.Label Label107
		{
			get { return _Label107; }
			set
			{
				_Label107 = value;
			}
		}
		private global::System.Windows.Forms.Label _Label107;

		/// <summary>
		/// Entry 91 (I11.3).
		/// </summary>
		internal virtual global::System.Windows.Forms.CheckBox P25
		{
			get { return _P25; }
			set
			{
				_P25 = value;
			}
		}
		private global::System.Windows.Forms.CheckBox _P25;

		/// <summary>
		/// Entry 7, the top bit of input byte 0 (I0.7).
		/// </summary>
		internal virtual global::System.Windows.Forms.PictureBox swSIC_C
		{
			get { return _swSIC_C; }
			set
			{

				_swSIC_C = value;
			}
		}
		private global::System.Windows.Forms.PictureBox _swSIC_C;

		internal virtual global::System.Windows.Forms.Label BCswSIC
		{
			get { return _BCswSIC; }
			set
			{
				_BCswSIC = value;
			}
		}
		private global::System.Windows.Forms.Label _BCswSIC;

		/// <summary>
		/// Timer1 is the only member of the form whose setter wires an event, so the whole panel's
		/// periodic work depends on this property being assigned through the setter rather than
		/// through the backing field.
		/// </summary>
		internal virtual global::System.Windows.Forms.Timer Timer1
		{
			get { return _Timer1; }
			set
			{
				// The handler is detached from the outgoing timer first, so assigning a new timer,
				// or the same one twice, leaves only one Tick subscription.
				if (_Timer1 != null)
				{
					_Timer1.Tick -= Timer1_Tick;
				}

				_Timer1 = value;
				if (_Timer1 != null)
				{
					// A null assignment detaches and stops here, so the panel stops exchanging
					// data with the simulator.
					_Timer1.Tick += Timer1_Tick;
				}
			}
		}
		private global::System.Windows.Forms.Timer _Timer1;

		internal virtual global::System.Windows.Forms.Label Label50
		{
			get { return _Label50; }
			set
			{
				_Label50 = value;
			}
		}
		private global::System.Windows.Forms.Label _Label50;

		internal virtual global::System.Windows.Forms.Label Label51
		{
			get { return _Label51; }
			set
			{
				_Label51 = value;
			}
		}
		private global::System.Windows.Forms.Label _Label51;

		internal virtual global::System.Windows.Forms.Label Label52
		{
			get { return _Label52; }
			set
			{
				_Label52 = value;
			}
		}
		private global::System.Windows.Forms.Label _Label52;

		internal virtual global::System.Windows.Forms.Label Label53
		{
			get { return _Label53; }
			set
			{
				_Label53 = value;
			}
		}
		private global::System.Windows.Forms.Label _Label53;

		internal virtual global::System.Windows.Forms.Panel Panel28
		{
			get { return _Panel28; }
			set
			{
				_Panel28 = value;
			}
		}
		private global::System.Windows.Forms.Panel _Panel28;

		internal virtual global::System.Windows.Forms.Label Label46
		{
			get { return _Label46; }
			set
			{
				_Label46 = value;
			}
		}
		private global::System.Windows.Forms.Label _Label46;

		/// <summary>
		/// Entry 100 (I12.4).
		/// </summary>
		internal virtual global::System.Windows.Forms.CheckBox P56
		{
			get { return _P56; }
			set
			{
				_P56 = value;
			}
		}
		private global::System.Windows.Forms.CheckBox _P56;

		internal virtual global::System.Windows.Forms.Panel Panel29
		{
			get { return _Panel29; }
			set
			{
				_Panel29 = value;
			}
		}
		private global::System.Windows.Forms.Panel _Panel29;

		internal virtual global::System.Windows.Forms.Label Label43
		{
			get { return _Label43; }
			set
			{
				_Label43 = value;
			}
		}
		private global::System.Windows.Forms.Label _Label43;

		internal virtual global::System.Windows.Forms.Label Label42
		{
			get { return _Label42; }
			set
			{
				_Label42 = value;
			}
		}
		private global::System.Windows.Forms.Label _Label42;

		internal virtual global::System.Windows.Forms.Label Label40
		{
			get { return _Label40; }
			set
			{
				_Label40 = value;
			}
		}
		private global::System.Windows.Forms.Label _Label40;

		internal virtual global::System.Windows.Forms.Label Label33
		{
			get { return _Label33; }
			set
			{
				_Label33 = value;
			}
		}
		private global::System.Windows.Forms.Label _Label33;

		internal virtual global::System.Windows.Forms.Label Label30
		{
			get { return _Label30; }
			set
			{
				_Label30 = value;
			}
		}
		private global::System.Windows.Forms.Label _Label30;

		internal virtual global::System.Windows.Forms.Label Label31
		{
			get { return _Label31; }
			set
			{
				_Label31 = value;
			}
		}
		private global::System.Windows.Forms.Label _Label31;

		internal virtual global::System.Windows.Forms.Label Label27
		{
			get { return _Label27; }
			set
			{
				_Label27 = value;
			}
		}
		private global::System.Windows.Forms.Label _Label27;

		internal virtual global::System.Windows.Forms.Label Label28
		{
			get { return _Label28; }
			set
			{
				_Label28 = value;
			}
		}
		private global::System.Windows.Forms.Label _Label28;

		internal virtual global::System.Windows.Forms.Label Label18
		{
			get { return _Label18; }
			set
			{
				_Label18 = value;
			}
		}
		private global::System.Windows.Forms.Label _Label18;

		internal virtual global::System.Windows.Forms.Label Label20
		{
			get { return _Label20; }
			set
			{
				_Label20 = value;
			}
		}
		private global::System.Windows.Forms.Label _Label20;

		internal virtual global::System.Windows.Forms.Label Label16
		{
			get { return _Label16; }
			set
			{
				_Label16 = value;
			}
		}
		private global::System.Windows.Forms.Label _Label16;

		internal virtual global::System.Windows.Forms.Label Label8
		{
			get { return _Label8; }
			set
			{
				_Label8 = value;
			}
		}
		private global::System.Windows.Forms.Label _Label8;

		internal virtual global::System.Windows.Forms.Label Label54
		{
			get { return _Label54; }
			set
			{
				_Label54 = value;
			}
		}
		private global::System.Windows.Forms.Label _Label54;

		/// <summary>
		/// Entry 94 (I11.6).
		/// </summary>
		internal virtual global::System.Windows.Forms.CheckBox P29
		{
			get { return _P29; }
			set
			{
				_P29 = value;
			}
		}
		private global::System.Windows.Forms.CheckBox _P29;

		internal virtual global::System.Windows.Forms.Label Label14
		{
			get { return _Label14; }
			set
			{
				_Label14 = value;
			}
		}
		private global::System.Windows.Forms.Label _Label14;

		internal virtual global::System.Windows.Forms.Label Label34
		{
			get { return _Label34; }
			set
			{
				_Label34 = value;
			}
		}
		private global::System.Windows.Forms.Label _Label34;

		/// <summary>
		/// Entry 92 (I11.4).
		/// </summary>
		internal virtual global::System.Windows.Forms.CheckBox P26
		{
			get { return _P26; }
			set
			{
				_P26 = value;
			}
		}
		private global::System.Windows.Forms.CheckBox _P26;

		internal virtual global::System.Windows.Forms.Label Label55
		{
			get { return _Label55; }
			set
			{
				_Label55 = value;
			}
		}
		private global::System.Windows.Forms.Label _Label55;

		internal virtual global::System.Windows.Forms.Label Label56
		{
			get { return _Label56; }
			set
			{
				_Label56 = value;
			}
		}
		private global::System.Windows.Forms.Label _Label56;

		internal virtual global::System.Windows.Forms.Label Label57
		{
			get { return _Label57; }
			set
			{
				_Label57 = value;
			}
		}
		private global::System.Windows.Forms.Label _Label57;

		/// <summary>
		/// Entry 96, the first bit of the last input byte (I12.0).
		/// </summary>
		internal virtual global::System.Windows.Forms.CheckBox P52
		{
			get { return _P52; }
			set
			{
				_P52 = value;
			}
		}
		private global::System.Windows.Forms.CheckBox _P52;

		internal virtual global::System.Windows.Forms.Label Label58
		{
			get { return _Label58; }
			set
			{
				_Label58 = value;
			}
		}
		private global::System.Windows.Forms.Label _Label58;

		/// <summary>
		/// Entry 97 (I12.1).
		/// </summary>
		internal virtual global::System.Windows.Forms.CheckBox P53
		{
			get { return _P53; }
			set
			{
				_P53 = value;
			}
		}
		private global::System.Windows.Forms.CheckBox _P53;

		internal virtual global::System.Windows.Forms.Label Label59
		{
			get { return _Label59; }
			set
			{
				_Label59 = value;
			}
		}
		private global::System.Windows.Forms.Label _Label59;

		/// <summary>
		/// Entry 86 (I10.6).
		/// </summary>
		internal virtual global::System.Windows.Forms.CheckBox P19
		{
			get { return _P19; }
			set
			{
				_P19 = value;
			}
		}
		private global::System.Windows.Forms.CheckBox _P19;

		internal virtual global::System.Windows.Forms.Label Label60
		{
			get { return _Label60; }
			set
			{
				_Label60 = value;
			}
		}
		private global::System.Windows.Forms.Label _Label60;

		internal virtual global::System.Windows.Forms.Label Label37
		{
			get { return _Label37; }
			set
			{
				_Label37 = value;
			}
		}
		private global::System.Windows.Forms.Label _Label37;

		internal virtual global::System.Windows.Forms.Label Label45
		{
			get { return _Label45; }
			set
			{
				_Label45 = value;
			}
		}
		private global::System.Windows.Forms.Label _Label45;

		/// <summary>
		/// The first tick replaces whatever this holds with a new, connected instance, and every
		/// later tick reads and writes through it.
		/// </summary>
		internal virtual global::S7PROSIMLib.S7ProSim S7ProSim
		{
			get { return _S7ProSim; }
			set
			{
				_S7ProSim = value;
			}
		}
		private global::S7PROSIMLib.S7ProSim _S7ProSim;

		/// <summary>
		/// Li, Ri, Up and Dw hold the direction Joystick_MouseDown chose last, with at most one of
		/// them true. Joystick_MouseUp does not clear them, so they keep the last press after
		/// release.
		/// </summary>
		private bool Li;
		private bool Ce;
		private bool Ri;
		private bool Wa;
		private bool Dw;
		private bool Up;
		/// <summary>
		/// Starts false, so the first tick creates and connects the simulator link. If Connect
		/// throws, the flag stays false and the next tick creates a new instance and tries again.
		/// </summary>
		private bool ConnectionSim;

		/// <summary>
		/// One array per switch or joystick, in the order the constructor lists them. A picture's
		/// index within its array is its position number for ShowPosition and Switch_Click.
		/// </summary>
		private global::System.Windows.Forms.PictureBox[][] PositionSets;
		/// <summary>
		/// The operator states in input order: entry n is input byte n / 8, bit n % 8, from I0.0.
		/// </summary>
		private global::System.Windows.Forms.Control[] Inputs;
		/// <summary>
		/// Holds the buttons whose mouse button is currently down. As a set, a repeated MouseDown
		/// adds a button only once, and one MouseUp removes it.
		/// </summary>
		private readonly global::System.Collections.Generic.HashSet<object> PressedButtons = new global::System.Collections.Generic.HashSet<object>();

		/// <summary>
		/// Reads nothing from the mouse itself. Each tick samples the current state of every
		/// control in Inputs, so the simulator sees snapshots taken at the timer interval rather
		/// than individual clicks.
		/// </summary>
		private void Timer1_Tick(object sender, global::System.EventArgs e)
		{
			// The connection is made lazily on the first tick rather than in the constructor.
			if (!ConnectionSim)
			{
				S7ProSim = new global::S7PROSIMLib.S7ProSim();
				S7ProSim.Connect();
				ConnectionSim = true;
			}
			// n steps through Inputs in groups of eight, and group n / 8 becomes input byte n / 8.
			// With 103 entries, n runs 0, 8, and so on up to 96.
			for (int n = 0; n < Inputs.Length; n += 8)
			{
				// Each byte starts at 0 and every existing bit is then set or cleared from IsOn,
				// so nothing carries over from the previous tick.
				byte value = 0;
				// The bound n + bit < Inputs.Length ends the last group early: for n = 96 only
				// entries 96 to 102 are packed, and bit 7 keeps its starting 0.
				for (int bit = 0; bit < 8 && n + bit < Inputs.Length; bit++)
				{
					// Example for byte 0: ESD checked, Reset and TestLamp released, swIC_L shown
					// and swSIC_L shown gives bits 0, 3 and 6, which is 1 + 8 + 64 = 73.
					value = IsOn(Inputs[n + bit]) ? global::NoDaveVBNet.Module1.SetBit(value, (byte)bit) : global::NoDaveVBNet.Module1.ClearBit(value, (byte)bit);
				}
				// The byte is boxed into an object because the call takes its value by reference
				// as an object.
				object data = value;
				// n = 8, for example, writes entries 8 to 15 (swSIC_R to JoyIC_R) as input byte 1.
				S7ProSim.WriteInputPoint(n / 8, 0, ref data);
			}
			// Output byte 0 is read after all inputs have been written. The lamps therefore show
			// the outputs as they stand after this tick's writes, not outputs computed from them.
			object output = null;
			S7ProSim.ReadOutputPoint(0, 0, global::S7PROSIMLib.PointDataTypeConstants.S7_Byte, ref output);
			// Convert.ToByte turns a null result into 0, so a missing value shows both lamps off.
			byte lamps = global::System.Convert.ToByte(output);
			// Q0.0 is the system fault lamp and Q0.1 the heating lamp: the On picture shows while the bit is set.
			ShowPosition(new[] { LampFaultOff, LampFaultOn }, global::NoDaveVBNet.Module1.IsBitSet(lamps, 0) ? 1 : 0);
			// Example: lamps = 2 sets only bit 1, so the fault lamp shows Off and the heating lamp
			// shows On.
			ShowPosition(new[] { LampHeatingOff, LampHeatingOn }, global::NoDaveVBNet.Module1.IsBitSet(lamps, 1) ? 1 : 0);
		}

		/// <summary>
		/// Decides the bit for one entry of Inputs. A CheckBox gives Checked, a Button gives
		/// whether it is held in PressedButtons, and any other control, in practice a switch or
		/// joystick picture, gives Visible.
		/// </summary>
		private bool IsOn(global::System.Windows.Forms.Control control)
		{
			global::System.Windows.Forms.CheckBox box = control as global::System.Windows.Forms.CheckBox;
			if (box != null)
			{
				return box.Checked;
			}
			// Control.Visible also reads false while any parent container is hidden, so a picture
			// on a hidden panel reports 0 even when it is its set's shown position.
			return control is global::System.Windows.Forms.Button ? PressedButtons.Contains(control) : control.Visible;
		}

		/// <summary>
		/// Shows the picture at the given position of a set and hides the others.
		/// </summary>
		private static void ShowPosition(global::System.Windows.Forms.PictureBox[] set, int position)
		{
			// Exactly one picture is shown for an index from 0 to Length - 1. Any other index,
			// such as -1, hides every picture in the set.
			for (int i = 0; i < set.Length; i++)
			{
				set[i].Visible = i == position;
			}
		}

		/// <summary>
		/// Finds the position set that contains a given picture. Each picture appears in exactly
		/// one set, so the first match found is the only one.
		/// </summary>
		private global::System.Windows.Forms.PictureBox[] SetOf(object picture)
		{
			// Array.Find returns null when no set contains the picture, and callers would then
			// fail on Length or an index.
			return global::System.Array.Find(PositionSets, set => global::System.Array.IndexOf(set, picture) >= 0);
		}

		/// <summary>
		/// Advances a switch one position each click, wrapping after the last picture, and shows
		/// that position in place of the clicked one.
		/// </summary>
		private void Switch_Click(object sender, global::System.EventArgs e)
		{
			global::System.Windows.Forms.PictureBox[] set = SetOf(sender);
			// Example: on a four-position set, clicking W at index 3 gives (3 + 1) % 4 = 0 and
			// shows L. On a two-position set, each click toggles between the two pictures.
			ShowPosition(set, (global::System.Array.IndexOf(set, sender) + 1) % set.Length);
		}

		/// <summary>
		/// Picks the joystick direction from where the press landed and shows that picture until
		/// MouseUp.
		/// </summary>
		private void Joystick_MouseDown(object sender, global::System.Windows.Forms.MouseEventArgs e)
		{
			global::System.Windows.Forms.PictureBox[] set = SetOf(sender);
			// dx and dy are the press position relative to the middle of a box the size of set[1].
			// For example, on a 60 by 60 centre picture a press at (10, 35) gives dx = -20 and dy
			// = 5.
			int dx = e.X - set[1].Width / 2;
			int dy = e.Y - set[1].Height / 2;
			// The larger offset from the centre decides; U and D count only where the station has them.
			bool vertical = set.Length > 3 && global::System.Math.Abs(dy) > global::System.Math.Abs(dx);
			// With |dy| no greater than |dx|, the axis is horizontal. In the example above, dx =
			// -20 makes Li true. A tie such as dx = dy = 10 also counts as horizontal and gives
			// Ri.
			Li = !vertical && dx < 0;
			Ri = !vertical && dx > 0;
			Up = vertical && dy < 0;
			Dw = vertical && dy > 0;
			// Index mapping is L 0, C 1, R 2, U 3, D 4. A press exactly at the centre (dx = dy =
			// 0) sets no direction and shows C. On a three-picture set, a mainly vertical press
			// with dx = 0 also falls back to C.
			ShowPosition(set, Li ? 0 : Ri ? 2 : Up ? 3 : Dw ? 4 : 1);
		}

		/// <summary>
		/// Returns the joystick to its centre picture on release, whatever direction it was pushed.
		/// </summary>
		private void Joystick_MouseUp(object sender, global::System.Windows.Forms.MouseEventArgs e)
		{
			ShowPosition(SetOf(sender), 1);
		}

		/// <summary>
		/// Marks a button as held, so IsOn reports 1 for it on every tick until its MouseUp.
		/// </summary>
		private void PushButton_MouseDown(object sender, global::System.Windows.Forms.MouseEventArgs e)
		{
			PressedButtons.Add(sender);
		}

		/// <summary>
		/// Clears the held mark. Removing a button that is not in the set does nothing.
		/// </summary>
		private void PushButton_MouseUp(object sender, global::System.Windows.Forms.MouseEventArgs e)
		{
			PressedButtons.Remove(sender);
		}
	}
}
