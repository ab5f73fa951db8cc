using DorraLor;
using System;
using System.ComponentModel;
using System.Runtime.InteropServices;
using System.Security;
using System.Security.Permissions;
using System.Windows.Forms;

namespace AxDorraLor
{
    /// <summary>
    /// Provides a managed wrapper for lvImageList
    /// </summary>
    [DefaultProperty("ImageLists")]
    [AxHost.Clsid("{d0c21c62-d299-4c19-8bb7-d389c63b9f31}")]
    [DesignTimeVisible(true)]
    public class AxlvImageList : AxHost
    {
        /// <summary>
        /// A cached instance to the underlying ActiveX control.
        /// </summary>
        private _lvImageList ocx;

        /// <summary>
        /// The connection point cookie for the ActiveX control.
        /// </summary>
        private ConnectionPointCookie cookie;

        /// <summary>
        /// The event multicaster for the ActiveX control.
        /// </summary>
        private AxlvImageListEventMulticaster eventMulticaster;


        /// <summary>
        /// Initialize a new instance of the AxlvImageList class.
        /// </summary>
        public AxlvImageList() : base("d0c21c62-d299-4c19-8bb7-d389c63b9f31")
        {
        }

        /// <summary>
        /// Dispatch id 0 marks the default member; hidden from the designer and property grid, so
        /// it is never serialized into form code.
        /// </summary>
        [DispId(0)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [Browsable(false)]
        public virtual cImageLists ImageLists
        {
            get
            {
                // ocx stays null until AttachInterfaces has cast the control, so reading the lists
                // before the control is created, or after a failed cast, raises an invalid-state
                // error here.
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("ImageLists", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.ImageLists;
            }
        }

        protected override void CreateSink()
        {
            try
            {
                eventMulticaster = new AxlvImageListEventMulticaster(this);
                // The cookie hooks the multicaster to the control's __lvImageList event interface;
                // any failure is swallowed, which leaves cookie null and no events routed.
                cookie = new AxHost.ConnectionPointCookie(this.ocx, this.eventMulticaster, typeof(__lvImageList));
            }
            catch (Exception)
            {
            }
        }

        protected override void DetachSink()
        {
            try
            {
                // If CreateSink failed, cookie is null, and the resulting exception is swallowed
                // along with any disconnect error.
                cookie.Disconnect();
            }
            catch (Exception)
            {
            }
        }

        protected override void AttachInterfaces()
        {
            try
            {
                // A failed cast is swallowed, leaving ocx null, so later property reads throw
                // instead of this method.
                this.ocx = (_lvImageList)GetOcx();
            }
            catch (Exception)
            {
            }
        }
    }
}
