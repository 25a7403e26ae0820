// Stands in for DevExpress XtraGrid's GridColumnCollection.Clear (DevExpress.XtraGrid.Columns), written from
// the program's call (frmAvailCargoJobs drops its designer columns before binding its own table).
using System.Linq;

namespace DevExpress.XtraGrid.Columns
{
    public partial class GridColumnCollection
    {
        /// <summary>Removes every column; a view with no columns makes them from its data source when bound.</summary>
        public void Clear()
        {
            foreach (var c in items.ToList()) Remove(c);
        }
    }
}
