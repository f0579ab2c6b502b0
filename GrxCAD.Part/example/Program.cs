// A caller inside the API: reads an id array by index, keeps an editor in a handle slot, formats
// a distance and an angle, and reads a keyword from the command line (standard input).
using System;
using GrxCAD.EditorInput;

internal static unsafe class Program
{
	private static void Main()
	{
		ObjectIdArray* ids = NativeArray.Create<ObjectIdArray>(8, 3);
		for (int i = 0; i < 3; i++)
		{
			Module1.GetObjectIdAt(ids, i)->Stub = 100 + i;
		}
		Console.WriteLine("id 2: " + Module1.GetObjectIdAt(ids, 2)->Stub);
		Module1.DeleteObjectIdArray(ids, 1);

		EditorHandle slot;
		Module1.AllocEditorHandle(&slot);
		Module1.SetEditorHandleTarget(&slot, new Editor());
		Console.WriteLine("editor in slot: " + Module1.GetEditorFromHandle(&slot));
		Module1.ReleaseEditorHandle(&slot);

		EditorBuffers.FormatBuffer text;
		Module1.FormatDistanceToString(27.75, 4, 2, &text);
		Console.WriteLine("distance: " + new string(text.Text));
		Module1.FormatAngleToString(Math.PI / 3, 1, 4, &text);
		Console.WriteLine("angle: " + new string(text.Text));

		EditorBuffers.KeywordBuffer keyword;
		fixed (char* prompt = "Keyword [Yes/No]: ")
		{
			int status = Module1.GetKeywordFromInput(prompt, &keyword);
			Console.WriteLine();
			Console.WriteLine(status == Module1.RTNORM ? "keyword: " + new string(keyword.Text) : "no keyword (" + status + ")");
		}
	}
}
