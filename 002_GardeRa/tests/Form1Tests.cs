/*
 * Tests that drive Form1 without a user: they call its protected event methods through reflection,
 * fire its timer by hand, and then check the bits it wrote into S7ProSim.Inputs or the pictures it
 * made visible. Each test shows a new form and disposes it when done, so no state passes between
 * tests.
 */
namespace GardeRa.Tests
{
	public class Form1Tests
	{
		/// <summary>
		/// Finds the non-public instance method by the runtime type of e, so mouse handlers need a
		/// MouseEventArgs; a wrong name gives a null method and the Invoke throws.
		/// </summary>
		private static void Raise(object target, string method, global::System.EventArgs e)
		{
			target.GetType().GetMethod(method, global::System.Reflection.BindingFlags.NonPublic | global::System.Reflection.BindingFlags.Instance, null, new[] { e.GetType() }, null).Invoke(target, new object[] { e });
		}

		/// <summary>
		/// Runs the timer's Tick handlers at once, as if the interval had passed, so a test
		/// controls exactly when the panel writes its inputs and reads its outputs.
		/// </summary>
		private static void Tick(Form1 form)
		{
			Raise(form.Timer1, "OnTick", global::System.EventArgs.Empty);
		}

		/// <summary>
		/// A single left-button click at (x, y) in the control's own coordinates, with no wheel
		/// movement.
		/// </summary>
		private static global::System.Windows.Forms.MouseEventArgs At(int x, int y)
		{
			return new global::System.Windows.Forms.MouseEventArgs(global::System.Windows.Forms.MouseButtons.Left, 1, x, y, 0);
		}

		/// <summary>
		/// Show raises the form's Load event before any test ticks it.
		/// </summary>
		private static Form1 Shown()
		{
			Form1 form = new Form1();
			form.Show();
			return form;
		}

		[global::Xunit.Fact]
		public void TickConnectsAndSendsTheLatches()
		{
			using (Form1 form = Shown())
			{
				form.ESD.Checked = true;
				form.P16A.Checked = true;
				Tick(form);
				byte[] inputs = form.S7ProSim.Inputs;
				// ESD is I0.0, Reset I0.1, TestLamp I0.2; P16 is I10.2, P16A I10.3, P17 I10.4.
				global::Xunit.Assert.Equal(0x01, inputs[0] & 0x07);
				// The mask 0x1C keeps bits 2 to 4 (P16, P16A, P17); only P16A at bit 3 gives 0x08.
				global::Xunit.Assert.Equal(0x08, inputs[10] & 0x1C);
			}
		}

		[global::Xunit.Fact]
		public void SwitchTurnsThroughItsPositions()
		{
			using (Form1 form = Shown())
			{
				// swSB12 L, C, R, W are I2.0 to I2.3.
				global::System.Windows.Forms.PictureBox[] positions = { form.swSB12_L, form.swSB12_C, form.swSB12_R, form.swSB12_W };
				// Five turns cover all four positions and then wrap: turn 4 gives 4 % 4 = 0, so
				// after W the switch must be back at L, with input 0x01.
				for (int turn = 0; turn <= 4; turn++)
				{
					int position = turn % 4;
					Tick(form);
					global::Xunit.Assert.Equal(1 << position, form.S7ProSim.Inputs[2] & 0x0F);
					global::Xunit.Assert.True(positions[position].Visible);
					// Clicking the visible picture moves the switch to its next position, which
					// the next turn checks.
					Raise(positions[position], "OnClick", global::System.EventArgs.Empty);
				}
			}
		}

		[global::Xunit.Fact]
		public void JoystickShowsAndSendsWhereItIsPressed()
		{
			using (Form1 form = Shown())
			{
				// JoySB12 L, C, R, U, D are I2.6 to I3.2.
				Raise(form.JoySB12_C, "OnMouseDown", At(2, 12));
				Tick(form);
				global::Xunit.Assert.True(form.JoySB12_L.Visible);
				global::Xunit.Assert.Equal(0x40, form.S7ProSim.Inputs[2] & 0xC0);
				Raise(form.JoySB12_L, "OnMouseUp", At(2, 12));
				global::Xunit.Assert.True(form.JoySB12_C.Visible);
				Raise(form.JoySB12_C, "OnMouseDown", At(12, 2));
				Tick(form);
				global::Xunit.Assert.True(form.JoySB12_U.Visible);
				// Bit 1 of byte 3 is U; R and D (bits 0 and 2) stay clear.
				global::Xunit.Assert.Equal(0x02, form.S7ProSim.Inputs[3] & 0x07);
				Raise(form.JoySB12_C, "OnMouseUp", At(12, 2));
				Tick(form);
				global::Xunit.Assert.True(form.JoySB12_C.Visible);
				// Once released, only the centre bit 7 (0x80) is set in byte 2.
				global::Xunit.Assert.Equal(0x80, form.S7ProSim.Inputs[2] & 0xC0);
				global::Xunit.Assert.Equal(0, form.S7ProSim.Inputs[3] & 0x07);
				// A press at the exact centre leaves the joystick at C.
				Raise(form.JoySB12_C, "OnMouseDown", At(form.JoySB12_C.Width / 2, form.JoySB12_C.Height / 2));
				global::Xunit.Assert.True(form.JoySB12_C.Visible);
				global::Xunit.Assert.False(form.JoySB12_L.Visible);
				global::Xunit.Assert.False(form.JoySB12_U.Visible);
				// IC's joystick has no U: a press mostly upward and a little left goes left.
				Raise(form.JoyIC_C, "OnMouseDown", At(form.JoyIC_C.Width / 2 - 2, 2));
				global::Xunit.Assert.True(form.JoyIC_L.Visible);
			}
		}

		[global::Xunit.Fact]
		public void PushButtonIsSetWhileHeld()
		{
			using (Form1 form = Shown())
			{
				// SB12_home is I7.1.
				Raise(form.SB12_home, "OnMouseDown", At(5, 5));
				Tick(form);
				global::Xunit.Assert.Equal(0x02, form.S7ProSim.Inputs[7] & 0x02);
				Raise(form.SB12_home, "OnMouseUp", At(5, 5));
				Tick(form);
				global::Xunit.Assert.Equal(0, form.S7ProSim.Inputs[7] & 0x02);
			}
		}

		[global::Xunit.Fact]
		public void LampsFollowTheirOutputs()
		{
			using (Form1 form = Shown())
			{
				Tick(form);
				// q runs 0 to 3: bit 0 of output byte 0 drives the fault lamp and bit 1 the
				// heating lamp, so q = 2 shows HeatingOn and FaultOff.
				for (byte q = 0; q < 4; q++)
				{
					form.S7ProSim.Outputs[0] = q;
					Tick(form);
					global::Xunit.Assert.Equal((q & 1) != 0, form.LampFaultOn.Visible);
					global::Xunit.Assert.Equal((q & 1) == 0, form.LampFaultOff.Visible);
					global::Xunit.Assert.Equal((q & 2) != 0, form.LampHeatingOn.Visible);
					global::Xunit.Assert.Equal((q & 2) == 0, form.LampHeatingOff.Visible);
				}
			}
		}
	}
}
