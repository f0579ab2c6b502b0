/*
 * Bridges callbacks from the native editor to managed objects through raw pointers. Managed
 * editors, jigs, entities and point monitor and filter delegates are kept in GCHandle slots. Each
 * handle struct stores a 64-bit GCHandle value: an Alloc method writes it, Get or Peek read its
 * target, Set replaces the target, and Release frees it and zeroes the slot. So Alloc must come
 * before any read, and Release must come last. Native arrays are reached the same way: the array
 * struct holds a pointer to its element data, and a buffer header, whose leading int the Increment
 * methods raise, sits 16 bytes before that data.
 */
using System;
using System.Runtime.InteropServices;
using GrxCAD.DatabaseServices;
using EditorInput = GrxCAD.EditorInput;

internal partial class Module1
{
	internal unsafe static void HandleProfileManagerMessage(GcApProfileManagerReactor* reactor, char* text)
	{
	}

	internal unsafe static void HandleProfileManagerWarning(GcApProfileManagerReactor* reactor, char* text)
	{
	}

	internal unsafe static void HandleProfileManagerError(GcApProfileManagerReactor* reactor, char* text)
	{
	}

	internal unsafe static void HandleProfileManagerStatus(GcApProfileManagerReactor* reactor, char* text)
	{
	}

	internal unsafe static void HandleProfileManagerNotice(GcApProfileManagerReactor* reactor, char* text)
	{
	}

	internal unsafe static void HandleProfileManagerUpdate(GcApProfileManagerReactor* reactor, char* text)
	{
	}

	internal unsafe static void HandleProfileManagerClose(GcApProfileManagerReactor* reactor, char* text)
	{
	}

	internal unsafe static void DisposeInputPointFilter(GcEdInputPointFilter* filter)
	{
		// Casts the filter to OdRxObject so it can be handed to hgq. DisposeInputPointMonitor
		// below does the same for monitors.
		hgq((OdRxObject*)filter);
	}

	internal unsafe static void DisposeInputPointMonitor(GcEdInputPointMonitor* monitor)
	{
		hgq((OdRxObject*)monitor);
	}

	[System.Diagnostics.DebuggerStepThrough]
	[System.Security.SecurityCritical]
	internal unsafe static void ReleasePointMonitorHandle(PointMonitorHandle* handle)
	{
		// The first 8 bytes of the handle struct hold the GCHandle value written by
		// AllocPointMonitorHandle. Converting a zero value back to a GCHandle throws
		// InvalidOperationException, so this must run once per Alloc. Zeroing the slot after Free
		// makes any later Get, Peek or Release through it throw rather than reuse the freed handle
		// value.
		IntPtr value = new IntPtr(*(long*)handle);
		GCHandle gcHandle = (GCHandle)value;
		gcHandle.Free();
		*(long*)handle = 0L;
	}

	[System.Security.SecuritySafeCritical]
	[System.Diagnostics.DebuggerStepThrough]
	internal unsafe static PointMonitorHandle* AllocPointMonitorHandle(PointMonitorHandle* handle)
	{
		// Allocates a normal, unpinned handle with a null target, and SetPointMonitorHandler later
		// stores the delegate in it. While the handle exists, whatever target it holds stays
		// reachable for the garbage collector, until ReleasePointMonitorHandle frees it.
		IntPtr value = (IntPtr)GCHandle.Alloc(null);
		*(long*)handle = (long)value.ToPointer();
		return handle;
	}

	[System.Diagnostics.DebuggerStepThrough]
	[System.Security.SecurityCritical]
	internal unsafe static void ReleasePointFilterHandle(PointFilterHandle* handle)
	{
		// Follows the same steps as ReleasePointMonitorHandle: free the GCHandle held in the first
		// 8 bytes, then zero the slot so a second release throws instead of freeing twice.
		IntPtr value = new IntPtr(*(long*)handle);
		GCHandle gcHandle = (GCHandle)value;
		gcHandle.Free();
		*(long*)handle = 0L;
	}

	[System.Security.SecuritySafeCritical]
	[System.Diagnostics.DebuggerStepThrough]
	internal unsafe static PointFilterHandle* AllocPointFilterHandle(PointFilterHandle* handle)
	{
		// Creates an empty handle for SetPointFilterHandler to fill with the filter delegate. The
		// pointer returned is the same struct that was passed in, so the call can be chained.
		IntPtr value = (IntPtr)GCHandle.Alloc(null);
		*(long*)handle = (long)value.ToPointer();
		return handle;
	}

	[System.Diagnostics.DebuggerStepThrough]
	[System.Security.SecurityCritical]
	internal unsafe static EditorHandle* SetEditorHandleTarget(EditorHandle* handle, global::GrxCAD.EditorInput.Editor t)
	{
		// Replaces the target of the existing handle instead of allocating a new one, so the
		// handle value stored in the struct does not change. AllocEditorHandle must already have
		// run, or the zero slot makes the conversion throw.
		IntPtr value = new IntPtr(*(long*)handle);
		GCHandle gcHandle = (GCHandle)value;
		gcHandle.Target = t;
		return handle;
	}

	[System.Security.SecurityCritical]
	[System.Diagnostics.DebuggerStepThrough]
	internal unsafe static void ReleaseEditorHandle(EditorHandle* handle)
	{
		// After this, GetEditorFromHandle and PeekEditorFromHandle both throw on the zeroed slot
		// until AllocEditorHandle runs again.
		IntPtr value = new IntPtr(*(long*)handle);
		GCHandle gcHandle = (GCHandle)value;
		gcHandle.Free();
		*(long*)handle = 0L;
	}

	[System.Security.SecuritySafeCritical]
	[System.Diagnostics.DebuggerStepThrough]
	internal unsafe static EditorHandle* AllocEditorHandle(EditorHandle* handle)
	{
		// The handle starts with a null target, so reading the editor before SetEditorHandleTarget
		// yields null rather than throwing.
		IntPtr value = (IntPtr)GCHandle.Alloc(null);
		*(long*)handle = (long)value.ToPointer();
		return handle;
	}

	[return: MarshalAs(UnmanagedType.U1)]
	internal unsafe static bool IsEntityMonitored(GcEdInputPointMonitor* monitor, ObjectIdArray* nestedEntity, long gsSelectionMark)
	{
		return false;
	}

	internal unsafe static global::Oda.OdResult MonitorInputPoint(GcEdInputPointMonitor* monitor, bool* appendToTooltipStr, char** additionalTooltipString, OdGiViewportDraw* drawContext, GcApDocument* document, [MarshalAs(UnmanagedType.U1)] bool pointComputed, int history, OdGePoint3d* lastPoint, OdGePoint3d* rawPoint, OdGePoint3d* grippedPoint, OdGePoint3d* cartesianSnappedPoint, OdGePoint3d* osnappedPoint, OdDb.OsnapMask osnapMask, OsnapModeArray* customOsnapModes, OdDb.OsnapMask osnapOverrides, OsnapModeArray* customOsnapOverrides, ObjectIdArray* apertureEntities, ObjectIdArrayList* nestedApertureEntities, SelectionMarkList* gsSelectionMark, ObjectIdArray* keyPointEntities, ObjectIdArrayList* nestedKeyPointEntities, SelectionMarkList* keyPointGsSelectionMark, CurveArray* alignmentPaths, OdGePoint3d* computedPoint, char* tooltipString)
	{
		return global::Oda.OdResult.eOk;
	}

	internal unsafe static GcEdInputPointFilter* ResolveFilterAfterRevoke(GcEdInputPointFilter* filter, GcEdInputPointFilter* revokedFilter)
	{
		return filter;
	}

	internal unsafe static global::Oda.OdResult FilterInputPoint(GcEdInputPointFilter* filter, bool* changedPoint, OdGePoint3d* newPoint, bool* displayOsnapGlyph, bool* changedTooltipStr, char** newTooltipString, bool* retry, OdGiViewportDraw* drawContext, GcApDocument* document, [MarshalAs(UnmanagedType.U1)] bool pointComputed, int history, OdGePoint3d* lastPoint, OdGePoint3d* rawPoint, OdGePoint3d* grippedPoint, OdGePoint3d* cartesianSnappedPoint, OdGePoint3d* osnappedPoint, OdDb.OsnapMask osnapMask, OsnapModeArray* customOsnapModes, OdDb.OsnapMask osnapOverrides, OsnapModeArray* customOsnapOverrides, ObjectIdArray* pickedEntities, ObjectIdArrayList* nestedPickedEntities, SelectionMarkList* gsSelectionMark, ObjectIdArray* keyPointEntities, ObjectIdArrayList* nestedKeyPointEntities, SelectionMarkList* keyPointGsSelectionMark, CurveArray* alignmentPaths, OdGePoint3d* computedPoint, char* tooltipString)
	{
		return global::Oda.OdResult.eOk;
	}

	internal unsafe static CHcSessionContext* gCurSessionCtx()
	{
		// When there is no current document context, the document manager context is returned in
		// its place, cast to the session context type. gCurDocCtx is called twice, once for the
		// test and once for the result.
		if (gCurDocCtx() == null)
		{
			return (CHcSessionContext*)gDocMgrCtx();
		}
		return (CHcSessionContext*)gCurDocCtx();
	}

	internal unsafe static OdDbObjectId* GetObjectIdAt(ObjectIdArray* array, int index)
	{
		// ffq is applied to the array before the address is formed; GetObjectIdAtIndex forms the
		// same address without this call.
		ffq(array);
		// Each object id takes 8 bytes, so with element data at 4096, index 3 resolves to 4096 +
		// 24 = 4120. The address is formed without comparing index to the length, so callers must
		// keep index inside the array.
		return (OdDbObjectId*)(index * 8L + *(long*)array);
	}

	/// <summary>
	/// An object id is a single 64-bit value, and writing zero gives the cleared state, as
	/// ClearObjectIdRef also does.
	/// </summary>
	internal unsafe static void ClearObjectId(OdDbObjectId* pObject)
	{
		*(long*)pObject = 0L;
	}

	[return: MarshalAs(UnmanagedType.U1)]
	internal static bool IsNotSet()
	{
		return false;
	}

	/// <summary>
	/// Copies the whole 8-byte id value from objectId into target and returns target so the call
	/// can be chained.
	/// </summary>
	internal unsafe static OdDbObjectId* CopyObjectId(OdDbObjectId* target, OdDbObjectId* objectId)
	{
		*(long*)target = *(long*)objectId;
		return target;
	}

	/// <summary>
	/// The buffer header begins with an int counter, and this adds one to it. The header pointer is
	/// the one GetObjectIdBufferHeader returns.
	/// </summary>
	internal unsafe static void IncrementObjectIdBufferRef(ObjectIdArray.Buffer* buffer)
	{
		*(int*)buffer = *(int*)buffer + 1;
	}

	internal unsafe static void ProcessObjectId(OdDbObjectId* pObject)
	{
	}

	internal unsafe static void ProcessObjectIds(OdDbObjectId* objects, int numObjects)
	{
	}

	internal unsafe static ObjectIdArray.Buffer* GetObjectIdBufferHeader(ObjectIdArray* array)
	{
		// The header lies 16 bytes before the element data the array points to: with data at 4096,
		// the header is at 4080.
		return (ObjectIdArray.Buffer*)(*(long*)array - 16L);
	}

	internal unsafe static void FreeObjectIdBuffer(ObjectIdArray* array)
	{
		// fgl receives the header, not the data pointer, so this offset must match the one used by
		// GetObjectIdBufferHeader and FreeObjectIdArray.
		fgl((ObjectIdArray.Buffer*)(*(long*)array - 16L));
	}

	internal unsafe static OdDbObjectId* ClearObjectIdRef(OdDbObjectId* target)
	{
		*(long*)target = 0L;
		return target;
	}

	internal unsafe static void OnInputContextPointRequested(GrxCAD.EditorInput.GcMgInputContextReactor* reactor, OdGePoint3d* pointIn, char* promptString, int initGetFlags, char* pKeywords)
	{
	}

	internal unsafe static void OnInputContextDistanceResult(GrxCAD.EditorInput.GcMgInputContextReactor* reactor, global::Oda.PromptStatus returnStatus, double* distance, char** pKeyword)
	{
	}

	internal unsafe static void OnInputContextIntegerRequested(GrxCAD.EditorInput.GcMgInputContextReactor* reactor, int* dfault, char* promptString, int initGetFlags, char* pKeywords)
	{
	}

	internal unsafe static void OnInputContextIntegerResult(GrxCAD.EditorInput.GcMgInputContextReactor* reactor, global::Oda.PromptStatus returnStatus, int* retValue, char** pKeyword)
	{
	}

	[System.Security.SecuritySafeCritical]
	internal unsafe static EditorInput.Editor GetEditorFromHandle(EditorHandle* handle)
	{
		// Returns the handle's target cast to Editor. A handle still holding the null target from
		// AllocEditorHandle returns null, and a target of another type throws
		// InvalidCastException.
		IntPtr value = new IntPtr(*(long*)handle);
		GCHandle gcHandle = (GCHandle)value;
		return (EditorInput.Editor)gcHandle.Target;
	}

	internal unsafe static void OnSubentityHighlight(GcEdSSGetFilter2* filter, OdDbFullSubentPath* subEntityPath, OdDbFullSubentPath* highlightPath)
	{
	}

	internal unsafe static void OnSelectionPickedEntity(GcEdSSGetFilter* filter, global::Oda.PromptStatus returnStatus, OdDbObjectId* pickedEntity, OdGePoint3d* pickedPoint, GcEdSelectionSetService* service)
	{
	}

	internal unsafe static void OnSelectionSetResult(GcEdSSGetFilter* filter, global::Oda.PromptStatus returnStatus, int ssgetFlags, GcEdSelectionSetService* service, ObjectIdArray* selectionSet)
	{
	}

	internal unsafe static void OnSelectionSetFilterRemove(GcEdSSGetFilter* filter, int ssgetFlags, int ssgetMode, GcEdSelectionSetService* service, ObjectIdArray* selectionSet, resbuf* rbPoints, IndexArray* removeIndexes, SubentIndexArray* removeSubentIndexes)
	{
	}

	internal unsafe static void OnSelectionSetPointsRequested(GcEdSSGetFilter* filter, int ssgetFlags, int ssgetMode, GcEdSelectionSetService* service, ObjectIdArray* selectionSet, resbuf* rbPoints)
	{
	}

	internal unsafe static void OnSubSelectionSetFiltered(GcEdSSGetFilter* filter, int ssgetFlags, GcEdSelectionSetService* service, ObjectIdArray* selectionSet, ObjectIdArray* subSelectionSet, IndexArray* removeIndexes, SubentIndexArray* removeSubentIndexes)
	{
	}

	internal unsafe static void OnSubSelectionSetCompleted(GcEdSSGetFilter* filter, int ssgetFlags, GcEdSelectionSetService* service, ObjectIdArray* selectionSet, ObjectIdArray* subSelectionSet)
	{
	}

	internal unsafe static void OnInputContextBegin(GcEdInputContextReactor* reactor)
	{
	}

	internal unsafe static void OnInputContextEnd(GcEdInputContextReactor* reactor)
	{
	}

	internal unsafe static void OnInputContextPointPicked(GcEdInputContextReactor* reactor, global::Oda.PromptStatus returnStatus, OdGePoint3d* pickPoint, OdGeVector3d* vec)
	{
	}

	internal unsafe static void OnInputContextPromptChanged(GcEdInputContextReactor* reactor, char* promptString)
	{
	}

	internal unsafe static void OnInputContextSelectionResult(GcEdInputContextReactor* reactor, global::Oda.PromptStatus returnStatus, ObjectIdArray* ss)
	{
	}

	internal unsafe static void OnInputContextSelectSetRequested(GcEdInputContextReactor* reactor, char* pPrompt, int initGetFlags, char* pKeywords, char* pSSControls, PointArray* points, resbuf* entMask)
	{
	}

	internal unsafe static void OnInputContextEntityPicked(GcEdInputContextReactor* reactor, global::Oda.PromptStatus returnStatus, OdDbObjectId entPicked, OdGePoint3d* pickPoint, OdGeMatrix3d* xform, resbuf* referenceStack, char* pKeyword)
	{
	}

	internal unsafe static void OnInputContextEntityPrompt(GcEdInputContextReactor* reactor, char* promptString, int pickFlag, int initGetFlags, char* pKeywords)
	{
	}

	internal unsafe static void OnInputContextEntityResult(GcEdInputContextReactor* reactor, global::Oda.PromptStatus returnStatus, OdDbObjectId* entPicked, OdGePoint3d* pickPoint, char* pKeyword)
	{
	}

	internal unsafe static void OnInputContextKeywordPrompt(GcEdInputContextReactor* reactor, char* promptString, int initGetFlags, char* pKeywords)
	{
	}

	internal unsafe static void OnInputContextDoubleResult(GcEdInputContextReactor* reactor, global::Oda.PromptStatus returnStatus, double* returnValue, char** pKeyword)
	{
	}

	internal unsafe static void OnInputContextDoubleRequested(GcEdInputContextReactor* reactor, double* dfault, char* promptString, int initGetFlags, char* pKeywords)
	{
	}

	internal unsafe static void OnInputContextIntResult(GcEdInputContextReactor* reactor, global::Oda.PromptStatus returnStatus, int* retValue, char** pKeyword)
	{
	}

	internal unsafe static void OnInputContextIntRequested(GcEdInputContextReactor* reactor, int* dfault, char* promptString, int initGetFlags, char* pKeywords)
	{
	}

	internal unsafe static void OnInputContextIntKeywordResult(GcEdInputContextReactor* reactor, global::Oda.PromptStatus returnStatus, int* retValue, char** pKeyword)
	{
	}

	internal unsafe static void OnInputContextIntDefaultRequested(GcEdInputContextReactor* reactor, int* dfault, char* promptString, int initGetFlags, char* pKeywords)
	{
	}

	internal unsafe static void OnInputContextKeywordResult(GcEdInputContextReactor* reactor, global::Oda.PromptStatus returnStatus, char** pKeyword)
	{
	}

	internal unsafe static void OnInputContextStringRequested(GcEdInputContextReactor* reactor, char* promptString, int initGetFlags, char* pKeywords)
	{
	}

	internal unsafe static void OnInputContextStringResult(GcEdInputContextReactor* reactor, global::Oda.PromptStatus returnStatus, char* pString)
	{
	}

	internal unsafe static void OnInputContextPromptOnly(GcEdInputContextReactor* reactor, char* promptString, int initGetFlags)
	{
	}

	internal unsafe static void OnInputContextDistanceKeywordResult(GcEdInputContextReactor* reactor, global::Oda.PromptStatus returnStatus, double* distance, char** pKeyword)
	{
	}

	internal unsafe static void OnInputContextPointRequest(GcEdInputContextReactor* reactor, OdGePoint3d* pointIn, char* promptString, int initGetFlags, char* pKeywords)
	{
	}

	internal unsafe static void OnInputContextCornerResult(GcEdInputContextReactor* reactor, global::Oda.PromptStatus returnStatus, OdGePoint3d* secondCorner, char** pKeyword)
	{
	}

	internal unsafe static void OnInputContextCornerRequest(GcEdInputContextReactor* reactor, OdGePoint3d* firstCorner, char* promptString, int initGetFlags, char* pKeywords)
	{
	}

	internal unsafe static void OnInputContextAngleResult(GcEdInputContextReactor* reactor, global::Oda.PromptStatus returnStatus, double* angle, char** pKeyword)
	{
	}

	internal unsafe static void OnInputContextAngleRequest(GcEdInputContextReactor* reactor, OdGePoint3d* pointIn, char* promptString, int initGetFlags, char* pKeywords)
	{
	}

	internal unsafe static void OnInputContextDistanceValueResult(GcEdInputContextReactor* reactor, global::Oda.PromptStatus returnStatus, double* distance, char** pKeyword)
	{
	}

	internal unsafe static void OnInputContextDistanceValueRequest(GcEdInputContextReactor* reactor, OdGePoint3d* pointIn, char* promptString, int initGetFlags, char* pKeywords)
	{
	}

	internal unsafe static void OnInputContextAngleKeywordResult(GcEdInputContextReactor* reactor, global::Oda.PromptStatus returnStatus, double* angle, char** pKeyword)
	{
	}

	internal unsafe static void OnInputContextAngleKeywordRequest(GcEdInputContextReactor* reactor, OdGePoint3d* pointIn, char* promptString, int initGetFlags, char* pKeywords)
	{
	}

	internal unsafe static void OnInputContextPointOutResult(GcEdInputContextReactor* reactor, global::Oda.PromptStatus returnStatus, OdGePoint3d* pointOut, char** pKeyword)
	{
	}

	internal unsafe static void OnInputContextPointOutRequest(GcEdInputContextReactor* reactor, OdGePoint3d* pointIn, char* promptString, int initGetFlags, char* pKeywords)
	{
	}

	internal unsafe static int ReadEditorInput(EditorBuffers.InputBuffer* buf)
	{
		// 256 is passed as the capacity of the destination, so the InputBuffer must have room for
		// at least 256 chars.
		return gcedGetInput((char*)buf, 256uL);
	}

	internal unsafe static OdDbEntity* GetJigEntity(GrxCAD.EditorInput.GcMgJig* jig)
	{
		return null;
	}

	internal unsafe static DimensionDrawable* GetJigDimensionAnnotation(GrxCAD.EditorInput.GcMgJig* jig, double dimScale)
	{
		return null;
	}

	internal unsafe static global::Oda.OdResult ApplyJigDimension(GrxCAD.EditorInput.GcMgJig* jig, OdDbDimData* dimData, double dimValue)
	{
		return global::Oda.OdResult.eOk;
	}

	internal unsafe static OdRxClass* GetJigRxClass()
	{
		return bym;
	}

	internal unsafe static OdRxClass* GetJigEntityRxClass(GrxCAD.EditorInput.CJigMEntity* entity)
	{
		return bym;
	}

	internal unsafe static OdRxObject* QueryJigEntityProtocol(GrxCAD.EditorInput.CJigMEntity* entity, OdRxClass* protocolClass)
	{
		// Forwards the entity and the requested protocol class to fld unchanged and returns its
		// result.
		return fld(entity, protocolClass);
	}

	internal unsafe static int GetDrawJigFlags(GrxCAD.EditorInput.GcMgDrawJig* jig)
	{
		return 1;
	}

	[System.Security.SecuritySafeCritical]
	internal unsafe static global::GrxCAD.EditorInput.DrawJig GetDrawJigFromHandle(DrawJigHandle* handle)
	{
		// Reads the handle the same way GetEditorFromHandle does, for a handle that
		// AllocDrawJigHandle filled with a DrawJig.
		IntPtr value = new IntPtr(*(long*)handle);
		GCHandle gcHandle = (GCHandle)value;
		return (global::GrxCAD.EditorInput.DrawJig)gcHandle.Target;
	}

	[System.Security.SecurityCritical]
	[System.Diagnostics.DebuggerStepThrough]
	internal unsafe static void ReleaseDrawJigHandle(DrawJigHandle* handle)
	{
		IntPtr value = new IntPtr(*(long*)handle);
		GCHandle gcHandle = (GCHandle)value;
		gcHandle.Free();
		*(long*)handle = 0L;
	}

	internal unsafe static DrawJigHandle* AllocDrawJigHandle(DrawJigHandle* handle, global::GrxCAD.EditorInput.DrawJig t)
	{
		// Unlike the Alloc methods that take no object, this one creates the handle with the jig
		// already as its target, so no Set step is needed before GetDrawJigFromHandle.
		IntPtr value = (IntPtr)GCHandle.Alloc(t);
		*(long*)handle = (long)value.ToPointer();
		return handle;
	}

	[System.Security.SecuritySafeCritical]
	internal unsafe static global::GrxCAD.DatabaseServices.Entity GetEntityFromHandle(EntityHandle* handle)
	{
		// The target was stored by AllocEntityHandle. Reading after ReleaseEntityHandle throws
		// because the slot holds zero.
		IntPtr value = new IntPtr(*(long*)handle);
		GCHandle gcHandle = (GCHandle)value;
		return (global::GrxCAD.DatabaseServices.Entity)gcHandle.Target;
	}

	[System.Diagnostics.DebuggerStepThrough]
	[System.Security.SecurityCritical]
	internal unsafe static void ReleaseEntityHandle(EntityHandle* handle)
	{
		IntPtr value = new IntPtr(*(long*)handle);
		GCHandle gcHandle = (GCHandle)value;
		gcHandle.Free();
		*(long*)handle = 0L;
	}

	internal unsafe static EntityHandle* AllocEntityHandle(EntityHandle* handle, global::GrxCAD.DatabaseServices.Entity t)
	{
		// The entity stays reachable through this handle until ReleaseEntityHandle frees it,
		// whatever happens to other managed references.
		IntPtr value = (IntPtr)GCHandle.Alloc(t);
		*(long*)handle = (long)value.ToPointer();
		return handle;
	}

	[System.Security.SecuritySafeCritical]
	internal unsafe static global::GrxCAD.EditorInput.Jig GetJigFromHandle(JigHandle* handle)
	{
		// Throws InvalidCastException if the handle's target is not a Jig, and throws on a slot
		// zeroed by ReleaseJigHandle.
		IntPtr value = new IntPtr(*(long*)handle);
		GCHandle gcHandle = (GCHandle)value;
		return (global::GrxCAD.EditorInput.Jig)gcHandle.Target;
	}

	[System.Security.SecuritySafeCritical]
	internal unsafe static global::GrxCAD.EditorInput.Jig PeekJigFromHandle(JigHandle* handle)
	{
		// Reads the slot exactly as GetJigFromHandle does and returns the same target.
		IntPtr value = new IntPtr(*(long*)handle);
		GCHandle gcHandle = (GCHandle)value;
		return (global::GrxCAD.EditorInput.Jig)gcHandle.Target;
	}

	[System.Security.SecurityCritical]
	[System.Diagnostics.DebuggerStepThrough]
	internal unsafe static void ReleaseJigHandle(JigHandle* handle)
	{
		IntPtr value = new IntPtr(*(long*)handle);
		GCHandle gcHandle = (GCHandle)value;
		gcHandle.Free();
		*(long*)handle = 0L;
	}

	internal unsafe static JigHandle* AllocJigHandle(JigHandle* handle, global::GrxCAD.EditorInput.Jig t)
	{
		// Stores the jig as the handle's target at creation. Every handle made here needs one
		// matching ReleaseJigHandle.
		IntPtr value = (IntPtr)GCHandle.Alloc(t);
		*(long*)handle = (long)value.ToPointer();
		return handle;
	}

	internal unsafe static int HandleDrawableSubentity(OdGiDrawable* drawable, ulong nSubentId, ulong nMouseFlags, int bReset)
	{
		return 0;
	}

	internal unsafe static OdGiDrawable.DrawableType GetDrawableType(OdGiDrawable* drawable)
	{
		return OdGiDrawable.DrawableType.kGeometry;
	}

	[System.Security.SecuritySafeCritical]
	internal unsafe static global::GrxCAD.EditorInput.PointMonitorEventHandler GetPointMonitorHandler(PointMonitorHandle* handle)
	{
		// Yields null while the handle still has the null target set by AllocPointMonitorHandle,
		// and the delegate once SetPointMonitorHandler has stored it.
		IntPtr value = new IntPtr(*(long*)handle);
		GCHandle gcHandle = (GCHandle)value;
		return (global::GrxCAD.EditorInput.PointMonitorEventHandler)gcHandle.Target;
	}

	[System.Security.SecuritySafeCritical]
	internal unsafe static global::GrxCAD.EditorInput.PointMonitorEventHandler PeekPointMonitorHandler(PointMonitorHandle* handle)
	{
		IntPtr value = new IntPtr(*(long*)handle);
		GCHandle gcHandle = (GCHandle)value;
		return (global::GrxCAD.EditorInput.PointMonitorEventHandler)gcHandle.Target;
	}

	[System.Security.SecurityCritical]
	[System.Diagnostics.DebuggerStepThrough]
	internal unsafe static PointMonitorHandle* SetPointMonitorHandler(PointMonitorHandle* handle, global::GrxCAD.EditorInput.PointMonitorEventHandler t)
	{
		IntPtr value = new IntPtr(*(long*)handle);
		GCHandle gcHandle = (GCHandle)value;
		// Retargets the handle in place, so the value in the struct stays valid and callers
		// holding the struct see the new delegate.
		gcHandle.Target = t;
		return handle;
	}

	[System.Security.SecuritySafeCritical]
	internal unsafe static global::GrxCAD.EditorInput.PointFilterEventHandler GetPointFilterHandler(PointFilterHandle* handle)
	{
		IntPtr value = new IntPtr(*(long*)handle);
		GCHandle gcHandle = (GCHandle)value;
		return (global::GrxCAD.EditorInput.PointFilterEventHandler)gcHandle.Target;
	}

	[System.Security.SecuritySafeCritical]
	internal unsafe static global::GrxCAD.EditorInput.PointFilterEventHandler PeekPointFilterHandler(PointFilterHandle* handle)
	{
		IntPtr value = new IntPtr(*(long*)handle);
		GCHandle gcHandle = (GCHandle)value;
		return (global::GrxCAD.EditorInput.PointFilterEventHandler)gcHandle.Target;
	}

	[System.Security.SecurityCritical]
	[System.Diagnostics.DebuggerStepThrough]
	internal unsafe static PointFilterHandle* SetPointFilterHandler(PointFilterHandle* handle, global::GrxCAD.EditorInput.PointFilterEventHandler t)
	{
		IntPtr value = new IntPtr(*(long*)handle);
		GCHandle gcHandle = (GCHandle)value;
		// Like SetPointMonitorHandler, this changes only the target. The handle must have come
		// from AllocPointFilterHandle first.
		gcHandle.Target = t;
		return handle;
	}

	[System.Security.SecuritySafeCritical]
	internal unsafe static EditorInput.Editor PeekEditorFromHandle(EditorHandle* handle)
	{
		IntPtr value = new IntPtr(*(long*)handle);
		GCHandle gcHandle = (GCHandle)value;
		return (EditorInput.Editor)gcHandle.Target;
	}

	internal unsafe static void FreeObjectIdArrayList(ObjectIdArrayList* list)
	{
		// Passes fml the list's buffer header, which sits 16 bytes before its data.
		fml((ObjectIdArrayList.Buffer*)(*(long*)list - 16L));
	}

	internal unsafe static ObjectIdArray* GetObjectIdArrayAt(ObjectIdArrayList* list, int index)
	{
		// fmq is applied to the list before indexing; GetObjectIdArrayListData reads the data
		// pointer without it.
		fmq(list);
		// Elements are 8-byte ObjectIdArray structs, so index 2 lies 16 bytes past the start of
		// the data.
		return (ObjectIdArray*)(index * 8L + *(long*)list);
	}

	internal unsafe static void FreeCurveArray(CurveArray* curves)
	{
		// fmn receives the curve buffer's header, taken 16 bytes before the data pointer.
		fmn((CurveArray.Buffer*)(*(long*)curves - 16L));
	}

	internal unsafe static OdGeCurve3d** GetCurvePointerAt(CurveArray* curves, int arrayIndex)
	{
		// Curve elements are 8-byte pointers. Unlike GetCurveRefAt, this does not call fmu before
		// indexing.
		return (OdGeCurve3d**)(arrayIndex * 8L + *(long*)curves);
	}

	internal unsafe static OdGeCurve3d** GetCurveRefAt(CurveArray* curves, int index)
	{
		// fmu is applied to the array first, and then the element address is formed with the same
		// 8-byte stride.
		fmu(curves);
		return (OdGeCurve3d**)(index * 8L + *(long*)curves);
	}

	internal unsafe static void IncrementObjectIdArrayListRef(ObjectIdArrayList.Buffer* buffer)
	{
		*(int*)buffer = *(int*)buffer + 1;
	}

	internal unsafe static void IncrementCurveArrayRef(CurveArray.Buffer* buffer)
	{
		*(int*)buffer = *(int*)buffer + 1;
	}

	internal unsafe static ObjectIdArrayList.Buffer* GetObjectIdArrayListBuffer(ObjectIdArrayList* list)
	{
		return (ObjectIdArrayList.Buffer*)(*(long*)list - 16L);
	}

	internal unsafe static ObjectIdArray* GetObjectIdArrayListData(ObjectIdArrayList* list)
	{
		// The list struct holds the data pointer in its first 8 bytes, so the result is the
		// address of element 0.
		return (ObjectIdArray*)(*(long*)list);
	}

	internal unsafe static OsnapModeArray.Buffer* GetOsnapModeBuffer(OsnapModeArray* modes)
	{
		return (OsnapModeArray.Buffer*)(*(long*)modes - 16L);
	}

	internal unsafe static CurveArray.Buffer* GetCurveArrayBuffer(CurveArray* curves)
	{
		return (CurveArray.Buffer*)(*(long*)curves - 16L);
	}

	/// <summary>
	/// Returns the start of the curve pointer data itself, not the header 16 bytes before it.
	/// </summary>
	internal unsafe static OdGeCurve3d** GetCurveArrayData(CurveArray* curves)
	{
		return (OdGeCurve3d**)(*(long*)curves);
	}

	internal unsafe static OdDbObjectId* GetObjectIdArrayData(ObjectIdArray* array)
	{
		return (OdDbObjectId*)(*(long*)array);
	}

	internal unsafe static void DisposeCurveRange(OdGeCurve3d** objects, int numObjects)
	{
	}

	[return: MarshalAs(UnmanagedType.U1)]
	internal static bool HasNoCurves()
	{
		return false;
	}

	internal unsafe static void FreeObjectIdArray(ObjectIdArray* pObject)
	{
		fgl((ObjectIdArray.Buffer*)(*(long*)pObject - 16L));
	}

	[return: MarshalAs(UnmanagedType.U1)]
	internal static bool IsObjectIdArrayEmpty()
	{
		return false;
	}

	internal unsafe static void DisposeCurve(OdGeCurve3d** pObject)
	{
	}

	internal unsafe static void* DeleteObjectIdArray(ObjectIdArray* array, uint flags)
	{
		// Releases the element buffer through fgl first. If bit 0 of flags is also set, the 8-byte
		// array struct itself is deleted: flags 0 frees only the contents, and flags 1 frees both.
		// The same pointer is returned either way, so with flags 1 it must not be used afterwards.
		fgl((ObjectIdArray.Buffer*)(*(long*)array - 16L));
		if ((flags & 1u) != 0u)
		{
			delete((void*)array, 8uL);
		}
		return (void*)array;
	}

	internal unsafe static void AssignCurveRef(OdGeCurve3d** pObject, OdGeCurve3d** value)
	{
		*(long*)pObject = *(long*)value;
	}

	internal unsafe static int FormatAngleToString(double v, int unit, int prec, EditorBuffers.FormatBuffer* buf)
	{
		// 64 is passed as the destination capacity, so the FormatBuffer must hold at least 64
		// chars. FormatDistanceToString uses the same limit.
		return gcdbAngToS(v, unit, prec, (char*)buf, 64uL);
	}

	internal unsafe static double* asDblArray(OdGePoint3d* pnt)
	{
		// Reinterprets the point in place as three consecutive doubles, 24 bytes, matching the
		// stride in GetPointAt. Writes through the result change the point itself.
		return (double*)pnt;
	}

	internal unsafe static int FormatDistanceToString(double v, int unit, int prec, EditorBuffers.FormatBuffer* buf)
	{
		// Passes the value, unit and precision through to gcdbRToS together with the 64-char
		// limit.
		return gcdbRToS(v, unit, prec, (char*)buf, 64uL);
	}

	/// <summary>
	/// Stores the raw layer record pointer in the holder's first 8 bytes and returns the holder.
	/// GetLayerRecordRef reads the same slot back.
	/// </summary>
	internal unsafe static NativeBlock053* AssignLayerRecordRef(NativeBlock053* holder, OdDbLayerTableRecord* pObject, OdRxObjMod modifier)
	{
		*(long*)holder = (long)pObject;
		return holder;
	}

	internal unsafe static OdDbLayerTableRecord* GetLayerRecordRef(NativeBlock053* holder)
	{
		return (OdDbLayerTableRecord*)(*(long*)holder);
	}

	internal unsafe static OdGePoint3d* GetPointAt(PointArray* points, int arrayIndex)
	{
		// Each point takes 24 bytes, so index 2 with data at 4096 is at 4144. No call comes before
		// this arithmetic, so the index must already be in range.
		return (OdGePoint3d*)(arrayIndex * 24L + *(long*)points);
	}

	internal unsafe static OdDbObjectId* GetObjectIdAtIndex(ObjectIdArray* array, int arrayIndex)
	{
		// Same address as GetObjectIdAt, formed without the preceding ffq call.
		return (OdDbObjectId*)(arrayIndex * 8L + *(long*)array);
	}

	internal unsafe static PointArray.Buffer* GetPointArrayBuffer(PointArray* points)
	{
		return (PointArray.Buffer*)(*(long*)points - 16L);
	}

	internal unsafe static OdGePoint3d* GetPointArrayData(PointArray* points)
	{
		return (OdGePoint3d*)(*(long*)points);
	}

	internal unsafe static int GetKeywordFromInput(char* pszPrompt, EditorBuffers.KeywordBuffer* buf)
	{
		// 128 is the capacity passed with the keyword buffer, so KeywordBuffer must hold at least
		// 128 chars.
		return gcedGetKword(pszPrompt, (char*)buf, 128uL);
	}

	[return: MarshalAs(UnmanagedType.U1)]
	internal static bool HasFlag(int nFlags, int cb)
	{
		int result;
		// Tests whether any bit of cb is set, not all of them. With nFlags 5, cb 4 gives true, and
		// cb 6 also gives true because 5 & 6 is 4. cb 0 always gives false.
		if ((nFlags & cb) == 0)
		{
			result = 0;
		}
		else
		{
			result = 1;
		}
		return (byte)result != 0;
	}

	internal static void SetFlag(ref int nFlags, int cb, [MarshalAs(UnmanagedType.U1)] bool bAdd)
	{
		// Sets the bits of cb when bAdd is true and clears them otherwise. For example, nFlags 5
		// with cb 4 stays 5 on add and becomes 1 on remove.
		if (bAdd)
		{
			nFlags |= cb;
		}
		else
		{
			nFlags &= ~cb;
		}
	}

	internal unsafe static void FreeObjectArray(ObjectArray* array)
	{
		// foo receives the object array's header, 16 bytes before its element data, which is the
		// same address GetObjectArrayBuffer computes.
		foo((ObjectArray.Buffer*)(*(long*)array - 16L));
	}

	internal unsafe static void IncrementObjectArrayRef(ObjectArray.Buffer* buffer)
	{
		*(int*)buffer = *(int*)buffer + 1;
	}

	internal unsafe static ObjectArray.Buffer* GetObjectArrayBuffer(ObjectArray* array)
	{
		return (ObjectArray.Buffer*)(*(long*)array - 16L);
	}

	internal unsafe static void IncrementDbStubArrayRef(DbStubArray.Buffer* buffer)
	{
		*(int*)buffer = *(int*)buffer + 1;
	}

	internal unsafe static void DisposeDbStubRange(OdDbStub** objects, int numObjects)
	{
	}

	internal unsafe static DbStubArray.Buffer* GetDbStubArrayBuffer(DbStubArray* array)
	{
		// As with the other arrays, the header sits 16 bytes before the stub pointer data, and its
		// leading int is what IncrementDbStubArrayRef raises.
		return (DbStubArray.Buffer*)(*(long*)array - 16L);
	}

	internal unsafe static OdDbFullSubentPath* ResetFullSubentPath(OdDbFullSubentPath* path)
	{
		// Passes the path to foz as its base type and returns the same path so the call can be
		// chained.
		foz((OdDbBaseFullSubentPath*)path);
		return path;
	}

	internal unsafe static double* asDblArray(OdGeVector3d* vec)
	{
		return (double*)vec;
	}

	internal unsafe static OdGePoint3d* DoubleArrayAsPoint(double* pnt)
	{
		return (OdGePoint3d*)pnt;
	}

	internal unsafe static OdGeVector3d* asVec3d(double* vec)
	{
		return (OdGeVector3d*)vec;
	}

	internal unsafe static ObjectIdArray* SwapObjectIdEnds(ObjectIdArray* array)
	{
		// The pointer from fpr is read before fps is called, and both are passed to fpn with the
		// array. The array is returned so the call can be chained.
		OdDbObjectId* first = fpr(array);
		fpn(array, fps(array), first);
		return array;
	}

	internal unsafe static OdDbObjectId* GetObjectIdStart(ObjectIdArray* array)
	{
		return fpr(array);
	}

	internal unsafe static OdDbObjectId* GetObjectIdEnd(ObjectIdArray* array)
	{
		return fps(array);
	}

	/// <summary>
	/// An object id holds the stub pointer itself, so after this the id refers to objectId's stub.
	/// </summary>
	internal unsafe static OdDbObjectId* AssignObjectIdFromStub(OdDbObjectId* target, OdDbStub* objectId)
	{
		*(long*)target = (long)objectId;
		return target;
	}

	internal unsafe static void FreePlDsdArray(PlDsdEntryArray* array)
	{
		// fqd receives the PlDsd buffer header, 16 bytes before the entry data.
		fqd((PlDsdEntryArray.Buffer*)(*(long*)array - 16L));
	}

	internal unsafe static void FreeOdStringArray(OdStringArray* array)
	{
		fqh((OdStringArray.Buffer*)(*(long*)array - 16L));
	}

	internal unsafe static OdString* GetOdStringAt(OdStringArray* array, int index)
	{
		fqq(array);
		// fqq is applied first, and OdString elements take 8 bytes each, so index 4 lies 32 bytes
		// past the data start.
		return (OdString*)(index * 8L + *(long*)array);
	}

	internal unsafe static void IncrementPlDsdArrayRef(PlDsdEntryArray.Buffer* buffer)
	{
		*(int*)buffer = *(int*)buffer + 1;
	}

	internal unsafe static void IncrementOdStringArrayRef(OdStringArray.Buffer* buffer)
	{
		*(int*)buffer = *(int*)buffer + 1;
	}

	internal unsafe static PlDsdEntryArray.Buffer* GetPlDsdArrayBuffer(PlDsdEntryArray* array)
	{
		return (PlDsdEntryArray.Buffer*)(*(long*)array - 16L);
	}

	internal unsafe static OdStringArray.Buffer* GetOdStringArrayBuffer(OdStringArray* array)
	{
		return (OdStringArray.Buffer*)(*(long*)array - 16L);
	}

	internal unsafe static void ResetPlDsdEntry(GcPlDSDEntry* pObject)
	{
		hkv(pObject);
	}

	internal unsafe static void ResetOdString(OdString* pObject)
	{
		hkw(pObject);
	}

	[return: MarshalAs(UnmanagedType.U1)]
	internal static bool IsStringEmpty()
	{
		return false;
	}

	internal unsafe static void DisposeOdString(OdString* pObject)
	{
		hev(pObject);
	}

	internal unsafe static void* DeleteOdString(OdString* str, uint flags)
	{
		// hev runs first. Bit 0 of flags then decides whether the 8-byte string object itself is
		// deleted, as in DeleteObjectIdArray.
		hev(str);
		if ((flags & 1u) != 0u)
		{
			delete((void*)str, 8uL);
		}
		return (void*)str;
	}

	[return: MarshalAs(UnmanagedType.U1)]
	internal static bool IsStringNull()
	{
		return false;
	}

	internal unsafe static void AssignPlDsdEntry(GcPlDSDEntry* pObject, GcPlDSDEntry* value)
	{
		// hkv is called here with both entries, while ResetPlDsdEntry calls it with one.
		hkv(pObject, value);
	}

	internal unsafe static void AssignOdString(OdString* pObject, OdString* value)
	{
		// Hands both strings to frx; the target comes first, then the value.
		frx(pObject, value);
	}

	internal unsafe static OdString* ResetAndReturnString(OdString* str)
	{
		hkw(str);
		return str;
	}

	internal unsafe static void* DeletePlDsdArray(PlDsdEntryArray* array, uint flags)
	{
		// Frees the entry buffer through its header, then deletes the 8-byte array struct only
		// when bit 0 of flags is set.
		fqd((PlDsdEntryArray.Buffer*)(*(long*)array - 16L));
		if ((flags & 1u) != 0u)
		{
			delete((void*)array, 8uL);
		}
		return (void*)array;
	}

	internal unsafe static GcPlDSDEntry* GetPlDsdEntryAt(PlDsdEntryArray* array, int index)
	{
		fse(array);
		// PlDsd entries are 16 bytes each, so index 3 lies 48 bytes past the data start. fse is
		// applied before indexing.
		return (GcPlDSDEntry*)(index * 16L + *(long*)array);
	}

	internal unsafe static void SwapPlDsdEnds(PlDsdEntryArray* array)
	{
		GcPlDSDEntry* first = fsi(array);
		// The fsi pointer is taken before fsj is called, and then both go to fsd with the array,
		// in the same order as in SwapObjectIdEnds.
		fsd(array, fsj(array), first);
	}

	internal unsafe static GcPlDSDEntry* GetPlDsdStart(PlDsdEntryArray* array)
	{
		return fsi(array);
	}

	internal unsafe static GcPlDSDEntry* GetPlDsdEnd(PlDsdEntryArray* array)
	{
		return fsj(array);
	}

	internal unsafe static GcPlDSDEntry* GetPlDsdData(PlDsdEntryArray* array)
	{
		return (GcPlDSDEntry*)(*(long*)array);
	}

	internal unsafe static void ResetBoundBlock(OdGeBoundBlock2d* boundBlock)
	{
		// Passes the bound block to hli as its 2D entity base type.
		hli((OdGeEntity2d*)boundBlock);
	}

	internal unsafe static void FreeCharPtrArray(CharPtrArray* array)
	{
		fss((CharPtrArray.Buffer*)(*(long*)array - 16L));
	}

	internal unsafe static char** GetCharPtrAt(CharPtrArray* array, int index)
	{
		fsw(array);
		// fsw is applied first. Each element is an 8-byte char pointer, so the result addresses
		// the pointer slot, not the characters.
		return (char**)(index * 8L + *(long*)array);
	}

	internal unsafe static void IncrementCharPtrArrayRef(CharPtrArray.Buffer* buffer)
	{
		*(int*)buffer = *(int*)buffer + 1;
	}

	internal unsafe static CharPtrArray.Buffer* GetCharPtrArrayBuffer(CharPtrArray* array)
	{
		return (CharPtrArray.Buffer*)(*(long*)array - 16L);
	}

	internal unsafe static void DisposeCharPtrRange(char** objects, int numObjects)
	{
	}

	[return: MarshalAs(UnmanagedType.U1)]
	internal static bool IsCharPtrNull()
	{
		return false;
	}

	internal unsafe static void DisposeCharPtr(char** pObject)
	{
	}

	/// <summary>
	/// Copies the pointer value only: both slots then refer to the same chars, and nothing is freed
	/// or duplicated.
	/// </summary>
	internal unsafe static void AssignCharPtr(char** pObject, char** value)
	{
		*(long*)pObject = *(long*)value;
	}

	internal unsafe static void* DeleteByteBufferHolder(ByteBufferHolder* holder, uint flags)
	{
		// fto receives the header 16 bytes before the byte data. Bit 0 of flags then decides
		// whether the 8-byte holder is deleted as well.
		fto((ByteBufferHolder.Buffer*)(*(long*)holder - 16L));
		if ((flags & 1u) != 0u)
		{
			delete((void*)holder, 8uL);
		}
		return (void*)holder;
	}

	internal unsafe static void FreeByteBufferHolder(ByteBufferHolder* holder)
	{
		// Frees only the buffer and leaves the holder struct in place, which matches
		// DeleteByteBufferHolder with flags 0.
		fto((ByteBufferHolder.Buffer*)(*(long*)holder - 16L));
	}
}
