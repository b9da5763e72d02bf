namespace GardeRa.My.Resources
{
	/// <summary>
	/// The project's images, read from My/Resources.resx. Their art is missing: each is a blank
	/// placeholder of its picture box's size.
	/// </summary>
	internal static class Resources
	{
		private static global::System.Resources.ResourceManager resourceMan;

		internal static global::System.Resources.ResourceManager ResourceManager
		{
			get
			{
				if (resourceMan == null)
				{
					resourceMan = new global::System.Resources.ResourceManager("GardeRa.My.Resources", typeof(Resources).Assembly);
				}
				return resourceMan;
			}
		}

		internal static global::System.Drawing.Bitmap ledR_on
		{
			get { return (global::System.Drawing.Bitmap)ResourceManager.GetObject("ledR_on"); }
		}

		internal static global::System.Drawing.Bitmap ledR_off
		{
			get { return (global::System.Drawing.Bitmap)ResourceManager.GetObject("ledR_off"); }
		}

		internal static global::System.Drawing.Bitmap ledY_on
		{
			get { return (global::System.Drawing.Bitmap)ResourceManager.GetObject("ledY_on"); }
		}

		internal static global::System.Drawing.Bitmap ledY_off
		{
			get { return (global::System.Drawing.Bitmap)ResourceManager.GetObject("ledY_off"); }
		}

		internal static global::System.Drawing.Bitmap sch_L
		{
			get { return (global::System.Drawing.Bitmap)ResourceManager.GetObject("sch_L"); }
		}

		internal static global::System.Drawing.Bitmap sch_C
		{
			get { return (global::System.Drawing.Bitmap)ResourceManager.GetObject("sch_C"); }
		}

		internal static global::System.Drawing.Bitmap sch_R
		{
			get { return (global::System.Drawing.Bitmap)ResourceManager.GetObject("sch_R"); }
		}

		internal static global::System.Drawing.Bitmap sch_W
		{
			get { return (global::System.Drawing.Bitmap)ResourceManager.GetObject("sch_W"); }
		}

		internal static global::System.Drawing.Bitmap joi_L
		{
			get { return (global::System.Drawing.Bitmap)ResourceManager.GetObject("joi_L"); }
		}

		internal static global::System.Drawing.Bitmap joi_C
		{
			get { return (global::System.Drawing.Bitmap)ResourceManager.GetObject("joi_C"); }
		}

		internal static global::System.Drawing.Bitmap joi_R
		{
			get { return (global::System.Drawing.Bitmap)ResourceManager.GetObject("joi_R"); }
		}

		internal static global::System.Drawing.Bitmap joi_U
		{
			get { return (global::System.Drawing.Bitmap)ResourceManager.GetObject("joi_U"); }
		}

		internal static global::System.Drawing.Bitmap joi_D
		{
			get { return (global::System.Drawing.Bitmap)ResourceManager.GetObject("joi_D"); }
		}
	}
}
