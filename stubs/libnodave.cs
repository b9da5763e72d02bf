// Stand-in for libnodave, the library that talks to a real S7 controller; no registry serves it here.
// It holds only the three types that Variables declares: no line of the project calls a member of them,
// so nothing here opens a connection.
public class libnodave
{
	public struct daveOSserialType
	{
	}

	public class daveInterface
	{
	}

	public class daveConnection
	{
	}
}
