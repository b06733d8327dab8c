/*
 * Five search-in choices with implicit values 0 to 4, so reordering the members changes the
 * integers the COM side receives.
 */
using System;
using System.Runtime.InteropServices;
using System.Runtime.InteropServices.ComTypes;
using System.Security;

namespace BrabeVik
{
    [Guid("4B46BBA2-898E-11D4-B3FB-0001021F035F")]
    public enum QuickSearch_SearchInValues
    {
        QuickSearch_SearchInFulltext,
        QuickSearch_SearchInAllFulltexts,
        QuickSearch_SearchInFulltextIndices,
        QuickSearch_SearchInManualFulltext,
        QuickSearch_SearchInExtractedFulltext
    }
}
