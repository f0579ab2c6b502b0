// Stand-in for the CAD engine's native functions that Module1 calls, as a part of Module1: array
// buffers in native memory (copy before write on shared data, release and free, start, end and
// insert), object and string helpers, the session contexts, unit formatting, and command-line
// input read from standard input.
using System;
using System.Collections.Generic;
using System.Globalization;
using System.Runtime.InteropServices;

/// <summary>Native memory, with the blocks still allocated kept in Live.</summary>
internal static unsafe class NativeMemory
{
	internal static readonly HashSet<long> Live = new HashSet<long>();

	internal static void* Alloc(long bytes)
	{
		IntPtr block = Marshal.AllocHGlobal((IntPtr)Math.Max(bytes, 1));
		Live.Add((long)block);
		return (void*)block;
	}

	internal static void Free(void* block)
	{
		Live.Remove((long)block);
		Marshal.FreeHGlobal((IntPtr)block);
	}
}

/// <summary>Array buffers: a 16-byte header, then the elements; a holder points at the elements.</summary>
internal static unsafe class NativeArray
{
	internal static ArrayHeader* Header(void* holder) => (ArrayHeader*)(*(long*)holder - 16L);

	/// <summary>A new holder in native memory, with a buffer of Length zeroed elements.</summary>
	internal static T* Create<T>(int elementSize, int length) where T : unmanaged
	{
		T* holder = (T*)NativeMemory.Alloc(8);
		*(long*)holder = NewBuffer(elementSize, length, Math.Max(length, 4));
		Header(holder)->Length = length;
		return holder;
	}

	private static long NewBuffer(int elementSize, int length, int capacity)
	{
		byte* block = (byte*)NativeMemory.Alloc(16L + (long)capacity * elementSize);
		for (long i = 0; i < 16L + (long)capacity * elementSize; i++)
		{
			block[i] = 0;
		}
		ArrayHeader* header = (ArrayHeader*)block;
		header->RefCount = 1;
		header->GrowLength = 8;
		header->Capacity = capacity;
		header->Length = length;
		return (long)(block + 16);
	}

	/// <summary>Gives the holder a buffer of its own, with room for Capacity elements.</summary>
	private static void Reallocate(void* holder, int elementSize, int capacity)
	{
		ArrayHeader* old = Header(holder);
		long data = NewBuffer(elementSize, old->Length, capacity);
		Buffer.MemoryCopy((void*)*(long*)holder, (void*)data, (long)capacity * elementSize, (long)old->Length * elementSize);
		*(long*)holder = data;
		Release(old);
	}

	/// <summary>Copies shared data before it is written, so the other holders keep theirs.</summary>
	internal static void Prepare(void* holder, int elementSize)
	{
		if (Header(holder)->RefCount > 1)
		{
			Reallocate(holder, elementSize, Header(holder)->Capacity);
		}
	}

	/// <summary>Drops a reference and frees the buffer with the last one.</summary>
	internal static void Release(ArrayHeader* header)
	{
		if (--header->RefCount == 0)
		{
			NativeMemory.Free(header);
		}
	}

	internal static byte* Start(void* holder) => (byte*)*(long*)holder;

	internal static byte* End(void* holder, int elementSize) => Start(holder) + (long)Header(holder)->Length * elementSize;

	/// <summary>Inserts a copy of Value before Position; Value may lie in the array itself.</summary>
	internal static byte* Insert(void* holder, byte* position, byte* value, int elementSize)
	{
		int index = (int)((position - Start(holder)) / elementSize);
		byte* copy = stackalloc byte[elementSize];
		Buffer.MemoryCopy(value, copy, elementSize, elementSize);
		Prepare(holder, elementSize);
		ArrayHeader* header = Header(holder);
		if (header->Length == header->Capacity)
		{
			Reallocate(holder, elementSize, header->Capacity + header->GrowLength);
			header = Header(holder);
		}
		byte* at = Start(holder) + (long)index * elementSize;
		Buffer.MemoryCopy(at, at + elementSize, (long)(header->Length - index) * elementSize, (long)(header->Length - index) * elementSize);
		Buffer.MemoryCopy(copy, at, elementSize, elementSize);
		header->Length++;
		return at;
	}
}

internal partial class Module1
{
	internal const int RTNORM = 5100;
	internal const int RTNONE = 5000;
	internal const int RTERROR = -5001;
	internal const int RTCAN = -5002;

	// Prepare: copy shared element data before it is written.
	internal static unsafe void ffq(ObjectIdArray* array) => NativeArray.Prepare(array, 8);
	internal static unsafe void fmq(ObjectIdArrayList* list) => NativeArray.Prepare(list, 8);
	internal static unsafe void fmu(CurveArray* curves) => NativeArray.Prepare(curves, 8);
	internal static unsafe void fqq(OdStringArray* array) => NativeArray.Prepare(array, 8);
	internal static unsafe void fse(PlDsdEntryArray* array) => NativeArray.Prepare(array, 16);
	internal static unsafe void fsw(CharPtrArray* array) => NativeArray.Prepare(array, 8);

	// Release: drop a reference, free at zero.
	internal static unsafe void fgl(ObjectIdArray.Buffer* buffer) => NativeArray.Release((ArrayHeader*)buffer);
	internal static unsafe void fml(ObjectIdArrayList.Buffer* buffer) => NativeArray.Release((ArrayHeader*)buffer);
	internal static unsafe void fmn(CurveArray.Buffer* buffer) => NativeArray.Release((ArrayHeader*)buffer);
	internal static unsafe void foo(ObjectArray.Buffer* buffer) => NativeArray.Release((ArrayHeader*)buffer);
	internal static unsafe void fqd(PlDsdEntryArray.Buffer* buffer) => NativeArray.Release((ArrayHeader*)buffer);
	internal static unsafe void fqh(OdStringArray.Buffer* buffer) => NativeArray.Release((ArrayHeader*)buffer);
	internal static unsafe void fss(CharPtrArray.Buffer* buffer) => NativeArray.Release((ArrayHeader*)buffer);
	internal static unsafe void fto(ByteBufferHolder.Buffer* buffer) => NativeArray.Release((ArrayHeader*)buffer);

	// Start, end, and insert a copy of an element at a position.
	internal static unsafe OdDbObjectId* fpr(ObjectIdArray* array) => (OdDbObjectId*)NativeArray.Start(array);
	internal static unsafe OdDbObjectId* fps(ObjectIdArray* array) => (OdDbObjectId*)NativeArray.End(array, 8);
	internal static unsafe OdDbObjectId* fpn(ObjectIdArray* array, OdDbObjectId* position, OdDbObjectId* value) => (OdDbObjectId*)NativeArray.Insert(array, (byte*)position, (byte*)value, 8);
	internal static unsafe GcPlDSDEntry* fsi(PlDsdEntryArray* array) => (GcPlDSDEntry*)NativeArray.Start(array);
	internal static unsafe GcPlDSDEntry* fsj(PlDsdEntryArray* array) => (GcPlDSDEntry*)NativeArray.End(array, 16);
	internal static unsafe GcPlDSDEntry* fsd(PlDsdEntryArray* array, GcPlDSDEntry* position, GcPlDSDEntry* value) => (GcPlDSDEntry*)NativeArray.Insert(array, (byte*)position, (byte*)value, 16);

	/// <summary>Frees a block, such as an array's holder.</summary>
	internal static unsafe void delete(void* block, ulong size) => NativeMemory.Free(block);

	/// <summary>Releases a reference to an object.</summary>
	internal static unsafe void hgq(OdRxObject* obj) => obj->RefCount--;

	// The class that jig entities report, and their protocol lookup: an entity answers for it.
	internal static unsafe OdRxClass* bym = (OdRxClass*)NativeMemory.Alloc(sizeof(OdRxClass));

	internal static unsafe OdRxObject* fld(GrxCAD.EditorInput.CJigMEntity* entity, OdRxClass* protocolClass) => protocolClass == bym ? (OdRxObject*)entity : null;

	internal static unsafe void foz(OdDbBaseFullSubentPath* path) => *path = default;
	internal static unsafe void hli(OdGeEntity2d* entity) => *entity = default;
	internal static unsafe void hkv(GcPlDSDEntry* entry) => *entry = default;
	internal static unsafe void hkv(GcPlDSDEntry* entry, GcPlDSDEntry* value) => *entry = *value;

	/// <summary>Disposes a string: frees its text.</summary>
	internal static unsafe void hev(OdString* str)
	{
		if (str->Data != 0)
		{
			Marshal.FreeHGlobal((IntPtr)str->Data);
		}
		str->Data = 0;
	}

	/// <summary>Makes a string empty.</summary>
	internal static unsafe void hkw(OdString* str) => hev(str);

	/// <summary>Assigns a copy of another string's text.</summary>
	internal static unsafe void frx(OdString* str, OdString* value)
	{
		string text = value->Data == 0 ? null : new string((char*)value->Data);
		hev(str);
		str->Data = text == null ? 0 : (long)Marshal.StringToHGlobalUni(text);
	}

	// The session contexts: the active document's, when a document is active, and the document
	// manager's.
	internal static unsafe CHcSessionContext* ActiveDocumentContext;
	private static unsafe readonly CHcSessionContext* DocumentManagerContext = (CHcSessionContext*)NativeMemory.Alloc(sizeof(CHcSessionContext));

	internal static unsafe CHcSessionContext* gCurDocCtx() => ActiveDocumentContext;

	internal static unsafe CHcSessionContext* gDocMgrCtx() => DocumentManagerContext;

	/// <summary>Copies text into a buffer of Size characters with its terminating zero.</summary>
	private static unsafe int Put(string text, char* buffer, ulong size)
	{
		if ((ulong)text.Length + 1 > size)
		{
			return RTERROR;
		}
		fixed (char* source = text)
		{
			Buffer.MemoryCopy(source, buffer, (long)size * 2, text.Length * 2L);
		}
		buffer[text.Length] = '\0';
		return RTNORM;
	}

	private static string Fixed(double value, int prec) => value.ToString("F" + Math.Max(prec, 0), CultureInfo.InvariantCulture);

	/// <summary>Degrees as d°m's": whole degrees at precision 0, minutes up to 2, seconds beyond.</summary>
	private static string DegreesMinutesSeconds(double degrees, int prec)
	{
		double scale = prec < 1 ? 1 : prec < 3 ? 60 : prec < 5 ? 3600 : 3600 * Math.Pow(10, prec - 4);
		double units = Math.Round(degrees * scale);
		long d = (long)Math.Floor(units / scale);
		if (prec < 1)
		{
			return d + "d";
		}
		double rest = units / scale * 60 - d * 60;
		if (prec < 3)
		{
			return d + "d" + Math.Round(rest) + "'";
		}
		long m = (long)Math.Floor(rest + 1e-9);
		return d + "d" + m + "'" + Fixed(Math.Max((rest - m) * 60, 0), prec - 4) + "\"";
	}

	/// <summary>
	/// Formats an angle in radians: unit 0 degrees, 1 degrees/minutes/seconds, 2 grads, 3 radians,
	/// 4 surveyor's units.
	/// </summary>
	internal static unsafe int gcdbAngToS(double v, int unit, int prec, char* str, ulong size)
	{
		double degrees = v * 180 / Math.PI % 360;
		if (degrees < 0)
		{
			degrees += 360;
		}
		string text;
		switch (unit)
		{
			case 0: text = Fixed(degrees, prec); break;
			case 1: text = DegreesMinutesSeconds(degrees, prec); break;
			case 2: text = Fixed(degrees * 400 / 360, prec) + "g"; break;
			case 3: text = Fixed(degrees * Math.PI / 180, prec) + "r"; break;
			case 4: text = Bearing(degrees, prec); break;
			default: return RTERROR;
		}
		return Put(text, str, size);
	}

	/// <summary>A bearing from north or south towards east or west, such as N 45d0' E.</summary>
	private static string Bearing(double degrees, int prec)
	{
		switch (degrees)
		{
			case 0: return "E";
			case 90: return "N";
			case 180: return "W";
			case 270: return "S";
		}
		string from = degrees < 180 ? "N" : "S";
		string to = degrees < 90 || degrees > 270 ? "E" : "W";
		double off = degrees < 90 ? 90 - degrees : degrees < 180 ? degrees - 90 : degrees < 270 ? 270 - degrees : degrees - 270;
		return from + " " + DegreesMinutesSeconds(off, prec) + " " + to;
	}

	/// <summary>Inches as a whole number and a fraction of 2^prec, such as 3 1/2.</summary>
	private static string Fraction(double inches, int prec)
	{
		long denominator = 1L << Math.Max(prec, 0);
		long units = (long)Math.Round(inches * denominator);
		long whole = units / denominator, numerator = units % denominator;
		if (numerator == 0)
		{
			return whole.ToString(CultureInfo.InvariantCulture);
		}
		while (numerator % 2 == 0)
		{
			numerator /= 2;
			denominator /= 2;
		}
		return (whole == 0 ? "" : whole + " ") + numerator + "/" + denominator;
	}

	/// <summary>
	/// Formats a distance in drawing units (inches for feet-and-inches): unit 1 scientific,
	/// 2 decimal, 3 engineering, 4 architectural, 5 fractional.
	/// </summary>
	internal static unsafe int gcdbRToS(double v, int unit, int prec, char* str, ulong size)
	{
		string sign = v < 0 ? "-" : "";
		double a = Math.Abs(v);
		string text;
		switch (unit)
		{
			case 1: text = v.ToString((prec > 0 ? "0." + new string('0', prec) : "0") + "E+00", CultureInfo.InvariantCulture); break;
			case 2: text = Fixed(v, prec); break;
			case 3:
				double inches = Math.Round(a % 12, Math.Max(prec, 0));
				long feet = (long)Math.Floor(a / 12) + (inches >= 12 ? 1 : 0);
				text = sign + feet + "'-" + Fixed(inches % 12, prec) + "\"";
				break;
			case 4:
				long units = (long)Math.Round(a * (1L << Math.Max(prec, 0)));
				double rounded = units / (double)(1L << Math.Max(prec, 0));
				text = sign + (long)Math.Floor(rounded / 12) + "'-" + Fraction(rounded % 12, prec) + "\"";
				break;
			case 5: text = sign + Fraction(a, prec); break;
			default: return RTERROR;
		}
		return Put(text, str, size);
	}

	/// <summary>Reads a line from the command line (standard input), or RTCAN at its end.</summary>
	private static unsafe int ReadLine(char* str, ulong size)
	{
		string line = Console.In.ReadLine();
		if (line == null)
		{
			return RTCAN;
		}
		line = line.Trim();
		int status = Put(line, str, size);
		return status == RTNORM && line.Length == 0 ? RTNONE : status;
	}

	/// <summary>Shows the prompt and reads a keyword.</summary>
	internal static unsafe int gcedGetKword(char* prompt, char* str, ulong size)
	{
		if (prompt != null)
		{
			Console.Out.Write(new string(prompt));
		}
		return ReadLine(str, size);
	}

	/// <summary>Reads the text entered on the command line.</summary>
	internal static unsafe int gcedGetInput(char* str, ulong size) => ReadLine(str, size);
}
