/*
 * Drives a host-side edge enumerator through the LanroLio enumerator types. Main builds three
 * named edges and an enumerator at position 0; Walk fetches one edge per Next call until none
 * comes back, then rewinds, skips and clones. The only state is an index into a list that the
 * enumerator shares with its clones.
 */
using System;
using System.Collections.Generic;
using LanroLio;

namespace LanroLioExample
{
    // The CAD host's part: its edges, and an enumerator over them that it hands to a caller.
    class HostEdge : Edge
    {
        readonly string name;

        public HostEdge(string name)
        {
            this.name = name;
        }

        public override string ToString()
        {
            return name;
        }
    }

    class HostEdgeEnumerator : EnumEdges
    {
        readonly List<Edge> edges;
        /// <summary>
        /// Index of the next edge to hand out. It ranges from 0 to edges.Count, and at edges.Count
        /// nothing is left.
        /// </summary>
        int position;

        public HostEdgeEnumerator(List<Edge> edges, int position)
        {
            this.edges = edges;
            this.position = position;
        }

        // Rgelt holds one edge, so one comes back at the most.
        public void Next(int Celt, out Edge Rgelt, ref int PceltFetched)
        {
            Rgelt = null;
            // Cleared on every call, so a Celt of zero or less, or an exhausted list, gives a null
            // Rgelt and a count of 0.
            PceltFetched = 0;
            if (Celt > 0 && position < edges.Count)
            {
                Rgelt = edges[position++];
                PceltFetched = 1;
            }
        }

        public void Skip(int Celt)
        {
            // Clamped at the end. With three edges at position 2, Skip(5) leaves position 3.
            position = Math.Min(edges.Count, position + Celt);
        }

        public void Reset()
        {
            position = 0;
        }

        public void Clone(out EnumEdges Ppenum)
        {
            // The copy shares the list but has its own index, so moving one enumerator leaves the
            // other where it was.
            Ppenum = new HostEdgeEnumerator(edges, position);
        }
    }

    static class Program
    {
        static void Main()
        {
            var edges = new List<Edge> { new HostEdge("edge 1"), new HostEdge("edge 2"), new HostEdge("edge 3") };
            Walk(new HostEdgeEnumerator(edges, 0));
        }

        // The caller's part: it knows the enumerator only through the LanroLio types.
        static void Walk(IEnumEdges enumerator)
        {
            Edge edge;
            int fetched = 0;
            while (true)
            {
                enumerator.Next(1, out edge, ref fetched);
                // The loop stops on the count, not on a null edge. Here it prints edge 1 to edge 3
                // and ends on the fourth call.
                if (fetched == 0)
                {
                    break;
                }
                Console.WriteLine("Next: " + edge);
            }
            Console.WriteLine("Next: nothing, PceltFetched 0");

            enumerator.Reset();
            enumerator.Skip(1);
            // Reset gives position 0 and Skip(1) gives position 1, so this fetches edge 2 and
            // leaves position 2.
            enumerator.Next(1, out edge, ref fetched);
            Console.WriteLine("Reset, Skip(1), Next: " + edge);

            EnumEdges copy;
            enumerator.Clone(out copy);
            // The copy starts at position 2, so this gives edge 3.
            copy.Next(1, out edge, ref fetched);
            Console.WriteLine("Clone, Next on the copy: " + edge);
        }
    }
}
