// Stand-in for the Infragistics WinForms controls, written for this program. This file: the
// namespaces that FrmFacturas imports but takes nothing from (toolbars, list view, Excel export of
// the grid). Each holds one empty class only, so that the imports name a namespace that exists.
namespace Infragistics.Win.UltraWinToolbars
{
    public static class ImportedNamespace { }
}

namespace Infragistics.Win.UltraWinListView
{
    public static class ImportedNamespace { }
}

namespace Infragistics.Win.UltraWinGrid.ExcelExport
{
    public static class ImportedNamespace { }
}
