// Stand-in for S7ProSim, the COM object of S7-PLCSIM (Siemens' S7 controller simulator), a host
// program that can't be had here. It holds only the members that the panel calls, and keeps the
// controller's input and output process images in memory, so that a test can read what the panel
// wrote and set what the controller puts out.
namespace S7PROSIMLib
{
	public enum PointDataTypeConstants
	{
		S7_Byte
	}

	public class S7ProSim
	{
		public byte[] Inputs = new byte[128];
		public byte[] Outputs = new byte[128];

		// There is no simulator to attach to: the images above are the controller.
		public void Connect()
		{
		}

		// Writes a whole input byte; the panel passes a Byte and bit 0.
		public void WriteInputPoint(int ByteIndex, int BitIndex, ref object InputData)
		{
			Inputs[ByteIndex] = (byte)InputData;
		}

		// Reads a whole output byte; the panel asks for S7_Byte at bit 0.
		public void ReadOutputPoint(int ByteIndex, int BitIndex, PointDataTypeConstants DataType, ref object pData)
		{
			pData = Outputs[ByteIndex];
		}
	}
}
