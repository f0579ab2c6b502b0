// Stand-in for the managed side of the CAD program's .NET API, which can't be had here: the types
// that Module1 names, with no behaviour beyond what it needs.
using System;

namespace GrxCAD.EditorInput
{
	public class Editor
	{
	}

	public abstract class Jig
	{
	}

	public abstract class DrawJig : Jig
	{
	}

	public delegate void PointMonitorEventHandler(object sender, EventArgs e);

	public delegate void PointFilterEventHandler(object sender, EventArgs e);

	// Native objects that the API only points at.
	internal struct GcMgInputContextReactor { }

	internal struct GcMgJig { }

	internal struct CJigMEntity { }

	internal struct GcMgDrawJig { }
}

namespace GrxCAD.DatabaseServices
{
	public class Entity
	{
	}
}

namespace Oda
{
	public enum OdResult
	{
		eOk = 0,
	}

	public enum PromptStatus
	{
		Keyword = -5005,
		Cancel = -5002,
		Error = -5001,
		None = 5000,
		OK = 5100,
	}
}

namespace OdDb
{
	[Flags]
	public enum OsnapMask
	{
		kOsMaskNone = 0,
		kOsMaskEnd = 1,
		kOsMaskMid = 2,
		kOsMaskCen = 4,
	}
}
