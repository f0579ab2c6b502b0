// Stand-in for the CAD engine's native value types that Module1 points at. Arrays follow the
// model that Module1's comments describe: a holder is one pointer to the element data, and 16
// bytes before the data sits a header whose first int is the reference count.
using System.Runtime.InteropServices;

[StructLayout(LayoutKind.Sequential)]
internal struct ArrayHeader
{
	public int RefCount;
	public int GrowLength;
	public int Capacity;
	public int Length;
}

internal struct ObjectIdArray { public long Data; internal struct Buffer { public ArrayHeader Header; } }
internal struct ObjectIdArrayList { public long Data; internal struct Buffer { public ArrayHeader Header; } }
internal struct CurveArray { public long Data; internal struct Buffer { public ArrayHeader Header; } }
internal struct OsnapModeArray { public long Data; internal struct Buffer { public ArrayHeader Header; } }
internal struct PointArray { public long Data; internal struct Buffer { public ArrayHeader Header; } }
internal struct ObjectArray { public long Data; internal struct Buffer { public ArrayHeader Header; } }
internal struct DbStubArray { public long Data; internal struct Buffer { public ArrayHeader Header; } }
internal struct PlDsdEntryArray { public long Data; internal struct Buffer { public ArrayHeader Header; } }
internal struct OdStringArray { public long Data; internal struct Buffer { public ArrayHeader Header; } }
internal struct CharPtrArray { public long Data; internal struct Buffer { public ArrayHeader Header; } }
internal struct ByteBufferHolder { public long Data; internal struct Buffer { public ArrayHeader Header; } }
internal struct SelectionMarkList { public long Data; }
internal struct IndexArray { public long Data; }
internal struct SubentIndexArray { public long Data; }

internal struct OdDbObjectId { public long Stub; }
internal struct OdDbStub { }
internal struct OdGePoint3d { public double X, Y, Z; }
internal struct OdGeVector3d { public double X, Y, Z; }
internal struct OdGeMatrix3d { }
internal struct OdGeCurve3d { }
internal struct OdGeEntity2d { public long Impl; }
internal struct OdGeBoundBlock2d { public OdGeEntity2d Entity; }
internal struct OdString { public long Data; }
internal struct GcPlDSDEntry { public long Key, Value; }
internal struct OdDbBaseFullSubentPath { public long Ids, Subent; }
internal struct OdDbFullSubentPath { public OdDbBaseFullSubentPath Path; }
internal struct OdRxObject { public int RefCount; }
internal struct OdRxClass { public int RefCount; }
internal enum OdRxObjMod { kOdRxObjAttach = 0 }
internal struct NativeBlock053 { public long Object; }
internal struct OdDbLayerTableRecord { }
internal struct OdDbEntity { }
internal struct OdDbDimData { }
internal struct DimensionDrawable { }
internal struct OdGiViewportDraw { }
internal struct GcApDocument { }
internal struct CHcSessionContext { public int Kind; }
internal struct resbuf { }

internal struct OdGiDrawable
{
	public enum DrawableType
	{
		kGeometry = 0,
	}
}

// Reactors, filters, monitors and services the engine calls back through.
internal struct GcEdInputContextReactor { }
internal struct GcEdInputPointFilter { }
internal struct GcEdInputPointMonitor { }
internal struct GcEdSSGetFilter { }
internal struct GcEdSSGetFilter2 { }
internal struct GcEdSelectionSetService { }
internal struct GcApProfileManagerReactor { }

// Slots that hold a GCHandle to a managed object as a raw 64-bit value.
internal struct EditorHandle { public long Value; }
internal struct PointMonitorHandle { public long Value; }
internal struct PointFilterHandle { public long Value; }
internal struct JigHandle { public long Value; }
internal struct DrawJigHandle { public long Value; }
internal struct EntityHandle { public long Value; }

// Fixed character buffers for the command line and for formatted values.
internal static class EditorBuffers
{
	internal unsafe struct InputBuffer { public fixed char Text[256]; }
	internal unsafe struct KeywordBuffer { public fixed char Text[128]; }
	internal unsafe struct FormatBuffer { public fixed char Text[64]; }
}
