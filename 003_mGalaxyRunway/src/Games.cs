/*
 * Holds one game entry's text fields and a shared comparer that orders entries by their
 * description.
 */
using System.Collections.Generic;

namespace mGalaxy_Runway
{
    public class Games
    {
        public static readonly DescriptComparerClass DescriptComparer = new DescriptComparerClass();

        public string rom;
        public string clone;
        public string descript;
        public string genre;
        public string nplayer;
   
        public class DescriptComparerClass:IComparer<Games>
        {
            public int Compare(Games x, Games y)
            {
                // The true argument ignores case, so "Alpha" and "alpha" compare equal, and a null
                // description sorts before any non-null one.
                return string.Compare(x.descript, y.descript,true);
            }
        }
    }/* Games */
}
