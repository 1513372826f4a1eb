// Stand-in for the controller board: the Fusion event engine's evaluators. Each of the 16
// evaluators keeps two live bytes (the value it evaluates), read with E9 64 i (i = 1 to 16).
using System.Linq;

namespace Controller
{
    public partial class Board
    {
        /// <summary>The live bytes of evaluators 0 to 15.</summary>
        public readonly byte[][] EvaluatorBits = Enumerable.Range(0, 16).Select(i => new byte[2]).ToArray();

        private byte[] DispatchFusion(byte[] c)
        {
            if (Is(c, 233, 100) && c.Length == 3 && c[2] >= 1 && c[2] <= 16) return (byte[])EvaluatorBits[c[2] - 1].Clone();
            return null;
        }

        /// <summary>Profile line "evaluator i b0 b1": the live bytes of evaluator i (0 to 15).</summary>
        private bool SetFusion(string name, int[] n, byte[] bytes)
        {
            if (name != "evaluator") return false;
            EvaluatorBits[n[0]] = bytes.Skip(1).Take(2).ToArray();
            return true;
        }
    }
}
