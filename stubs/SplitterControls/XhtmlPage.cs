// Stand-in for the control library's page base class, which is not to be had here: a plain
// Web Forms page (see README.md).
namespace Telerik.QuickStart
{
    public class XhtmlPage : System.Web.UI.Page
    {
    }
}
