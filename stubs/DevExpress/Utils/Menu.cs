// Stands in for DevExpress (DevExpress.Utils.Menu): what an editor's MenuManager takes; the bar
// manager is one.
namespace DevExpress.Utils.Menu
{
    public interface IDXMenuManager { }
}
