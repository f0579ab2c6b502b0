using System;
using System.IO;
using GrxCAD.EditorInput;
using Xunit;

public unsafe class Module1Tests
{
	/// <summary>
	/// Create starts every buffer zeroed with a reference count of 1 and a capacity of at least 4,
	/// and each stub is then written through the data pointer.
	/// </summary>
	private static ObjectIdArray* Ids(params long[] ids)
	{
		ObjectIdArray* array = NativeArray.Create<ObjectIdArray>(8, ids.Length);
		for (int i = 0; i < ids.Length; i++)
		{
			Module1.GetObjectIdArrayData(array)[i].Stub = ids[i];
		}
		return array;
	}

	[Fact]
	public void HandleSlotsHoldTheirTargetUntilReleased()
	{
		EditorHandle slot;
		Editor editor = new Editor();
		Module1.AllocEditorHandle(&slot);
		Assert.Null(Module1.GetEditorFromHandle(&slot));
		Module1.SetEditorHandleTarget(&slot, editor);
		Assert.Same(editor, Module1.PeekEditorFromHandle(&slot));
		Module1.ReleaseEditorHandle(&slot);
		Assert.Equal(0L, slot.Value);

		EntityHandle entitySlot;
		var entity = new GrxCAD.DatabaseServices.Entity();
		Module1.AllocEntityHandle(&entitySlot, entity);
		Assert.Same(entity, Module1.GetEntityFromHandle(&entitySlot));
		Module1.ReleaseEntityHandle(&entitySlot);
		Assert.Equal(0L, entitySlot.Value);
	}

	[Fact]
	public void ArraysAreReadByIndexAndTheFirstIdIsCopiedToTheEnd()
	{
		ObjectIdArray* array = Ids(11, 22, 33);
		Assert.Equal(33L, Module1.GetObjectIdAt(array, 2)->Stub);
		// Pointer subtraction counts whole elements, so three 8-byte ids give 3.
		Assert.Equal(3, Module1.GetObjectIdEnd(array) - Module1.GetObjectIdStart(array));
		// Three ids fit within the capacity of 4, so the copy of id 11 lands at index 3 without a
		// regrow.
		Module1.SwapObjectIdEnds(array);
		Assert.Equal(4, Module1.GetObjectIdBufferHeader(array)->Header.Length);
		Assert.Equal(11L, Module1.GetObjectIdAtIndex(array, 3)->Stub);
		Module1.DeleteObjectIdArray(array, 1);

		PlDsdEntryArray* entries = NativeArray.Create<PlDsdEntryArray>(16, 3);
		Module1.GetPlDsdData(entries)[2].Value = 7;
		Assert.Equal(7L, Module1.GetPlDsdEntryAt(entries, 2)->Value);
		Module1.SwapPlDsdEnds(entries);
		Assert.Equal(4, Module1.GetPlDsdEnd(entries) - Module1.GetPlDsdStart(entries));
		Module1.DeletePlDsdArray(entries, 1);
	}

	[Fact]
	public void WritingThroughASharedArrayCopiesItFirst()
	{
		ObjectIdArray* first = Ids(1, 2);
		// Only the data pointer is copied, so both holders share one buffer, and raising its count
		// to 2 marks it as shared.
		ObjectIdArray second = *first;
		Module1.IncrementObjectIdBufferRef(Module1.GetObjectIdBufferHeader(first));
		// Because the buffer is shared, the write gives second its own copy and releases the old
		// buffer, so the count falls back to 1 and first keeps its value.
		Module1.GetObjectIdAt(&second, 0)->Stub = 99;
		Assert.NotEqual(first->Data, second.Data);
		Assert.Equal(1L, Module1.GetObjectIdAt(first, 0)->Stub);
		Assert.Equal(2L, Module1.GetObjectIdAt(&second, 1)->Stub);
		Assert.Equal(1, Module1.GetObjectIdBufferHeader(first)->Header.RefCount);
		Module1.FreeObjectIdArray(&second);
		Module1.DeleteObjectIdArray(first, 1);
	}

	[Fact]
	public void DeleteFreesTheHolderOnlyWithBitZero()
	{
		ObjectIdArray* array = Ids(5);
		long buffer = (long)Module1.GetObjectIdBufferHeader(array);
		// With bit 0 clear, only the buffer is released and the 8-byte holder stays live.
		Module1.DeleteObjectIdArray(array, 0);
		Assert.DoesNotContain(buffer, NativeMemory.Live);
		Assert.Contains((long)array, NativeMemory.Live);
		*array = *Ids(6);
		Module1.DeleteObjectIdArray(array, 1);
		Assert.DoesNotContain((long)array, NativeMemory.Live);
	}

	[Fact]
	public void HasFlagIsTrueOnAnySharedBitAndSetFlagSetsAndClearsAllBits()
	{
		int flags = 0b0001;
		// Setting ORs the bits, so 0001 | 0110 = 0111, and clearing leaves 0111 & ~0011 = 0100.
		Module1.SetFlag(ref flags, 0b0110, true);
		Assert.Equal(0b0111, flags);
		Assert.True(Module1.HasFlag(0b0100, 0b0110));
		Assert.False(Module1.HasFlag(0b1000, 0b0110));
		Module1.SetFlag(ref flags, 0b0011, false);
		Assert.Equal(0b0100, flags);
	}

	/// <summary>
	/// In the architectural case 15.5 at precision 2, the value rounds to 62 quarters, which is 1
	/// foot with 3.5 inches left over. That gives 14/4, written as 3 2/4 and reduced to 3 1/2. The
	/// bearing 120° is north and west, 30° off north.
	/// </summary>
	[Theory]
	[InlineData(true, Math.PI / 4, 0, 2, "45.00")]
	[InlineData(true, 45.5 * Math.PI / 180, 1, 4, "45d30'0\"")]
	[InlineData(true, Math.PI / 2, 2, 1, "100.0g")]
	[InlineData(true, 1.0, 3, 3, "1.000r")]
	[InlineData(true, 120 * Math.PI / 180, 4, 2, "N 30d0' W")]
	[InlineData(false, 1234.5, 1, 2, "1.23E+03")]
	[InlineData(false, 15.5, 2, 2, "15.50")]
	[InlineData(false, 15.5, 3, 2, "1'-3.50\"")]
	[InlineData(false, 15.5, 4, 2, "1'-3 1/2\"")]
	[InlineData(false, 2.375, 5, 3, "2 3/8")]
	public void AnglesAndDistancesAreFormattedInTheirUnit(bool angle, double value, int unit, int prec, string expected)
	{
		EditorBuffers.FormatBuffer buffer;
		int status = angle ? Module1.FormatAngleToString(value, unit, prec, &buffer) : Module1.FormatDistanceToString(value, unit, prec, &buffer);
		Assert.Equal(Module1.RTNORM, status);
		Assert.Equal(expected, new string(buffer.Text));
	}

	[Fact]
	public void KeywordsAndInputAreReadFromTheCommandLine()
	{
		TextReader input = Console.In;
		TextWriter output = Console.Out;
		try
		{
			// The padded keyword is trimmed, the blank line gives RTNONE, and the end of the
			// reader gives RTCAN. Only the keyword calls write the prompt.
			Console.SetIn(new StringReader(" Yes \n\nsome text\n"));
			StringWriter prompts = new StringWriter();
			Console.SetOut(prompts);
			EditorBuffers.KeywordBuffer keyword;
			fixed (char* prompt = "Continue? ")
			{
				Assert.Equal(Module1.RTNORM, Module1.GetKeywordFromInput(prompt, &keyword));
				Assert.Equal("Yes", new string(keyword.Text));
				Assert.Equal(Module1.RTNONE, Module1.GetKeywordFromInput(prompt, &keyword));
			}
			Assert.Equal("Continue? Continue? ", prompts.ToString());
			EditorBuffers.InputBuffer line;
			Assert.Equal(Module1.RTNORM, Module1.ReadEditorInput(&line));
			Assert.Equal("some text", new string(line.Text));
			Assert.Equal(Module1.RTCAN, Module1.ReadEditorInput(&line));
		}
		finally
		{
			Console.SetIn(input);
			Console.SetOut(output);
		}
	}

	[Fact]
	public void TheSessionContextFallsBackToTheDocumentManager()
	{
		// The context is static and shared, so the test clears it at the end rather than leaving a
		// pointer to a stack variable.
		Module1.ActiveDocumentContext = null;
		Assert.True(Module1.gCurSessionCtx() == Module1.gDocMgrCtx());
		CHcSessionContext document;
		Module1.ActiveDocumentContext = &document;
		Assert.True(Module1.gCurSessionCtx() == &document);
		Module1.ActiveDocumentContext = null;
	}
}
