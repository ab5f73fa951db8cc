using AxDorraLor;
using DorraLor;
using System.Runtime.InteropServices;

namespace AxDorraLor
{
    /// <summary>
    /// This class multicasts the OCX events to a set of events that match a .NET style pattern with appropriate argument types.
    /// </summary>
    [ClassInterface(ClassInterfaceType.None)]
    public class AxlvImageListEventMulticaster : __lvImageList
    {
        /// <summary>
        /// Initialize a new instance of the AxlvImageListEventMulticaster class.
        /// </summary>
        /// <param name="parent">The parent control.</param>
        public AxlvImageListEventMulticaster(AxlvImageList parent)
        {
            // Keeps the hosting control so events raised by the control can be forwarded to it.
            this.parent = parent;
        }

        /// <summary>
        /// The parent control.
        /// </summary>
        private AxlvImageList parent;
    }
}
