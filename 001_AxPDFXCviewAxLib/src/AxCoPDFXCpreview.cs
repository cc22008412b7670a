/*
 * Hosts the ActiveX control behind the IPDFXCpreview interface as a Windows Forms control. The
 * AxHost base creates the COM object from the class id, then calls AttachInterfaces, which caches
 * the typed interface in ocx. Every property and method then forwards straight to that interface,
 * throwing InvalidActiveXStateException while ocx is null. The file also declares the handler
 * delegate that AxCoPDFXCview uses for its OnEvent event.
 */
using System;
using System.Runtime.InteropServices;
using System.ComponentModel;
using System.Windows.Forms;
#pragma warning disable 1591

namespace AxPDFXCviewAxLib
{
    /// <summary>
    /// The GUID in this attribute and the one passed to the base constructor are the same; AxHost
    /// uses it as the class id when it creates the ActiveX object.
    /// </summary>
    [AxHost.Clsid("{dfc89414-e8e7-49c0-b14e-eb61245d3a5d}")]
    [DesignTimeVisible(true)]
    public class AxCoPDFXCpreview : AxHost
    {
        /// <summary>
        /// Typed view of the hosted COM object, set by AttachInterfaces once the control exists;
        /// until then, or if the cast failed, it stays null and every member throws instead of
        /// calling it.
        /// </summary>
        private PDFXCviewAxLib.IPDFXCpreview ocx;
        /// <summary>
        ///  Creates a new AxCoPDFXCpreview.
        /// </summary>
        public AxCoPDFXCpreview() 
            :base("dfc89414-e8e7-49c0-b14e-eb61245d3a5d")
        {
        }
        
        /// <summary>
        /// Hidden keeps the Forms designer from writing this value into generated code, so it has
        /// to be set at run time, after the control has been created.
        /// </summary>
        [DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)]
        [DispId(1)]
        public virtual string Src
        {
            get 
            { 
                // With no attached interface the accessor throws InvalidActiveXStateException
                // naming the property and whether a get or set was attempted, rather than a
                // NullReferenceException.
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("Src", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.Src;
                
            }
            set 
            { 
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("Src", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.Src = value;
            }
        }
        
        [DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)]
        [DispId(2)]
        public virtual string SettingsURL
        {
            get 
            { 
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("SettingsURL", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.SettingsURL;
                
            }
            set 
            { 
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("SettingsURL", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.SettingsURL = value;
            }
        }
        
        [DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)]
        [DispId(3)]
        public virtual bool ReadOnly
        {
            get 
            { 
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("ReadOnly", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.ReadOnly;
                
            }
            set 
            { 
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("ReadOnly", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.ReadOnly = value;
            }
        }
        
        [DispId(4)]
        [DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)]
        public virtual bool AllowAccelerators
        {
            get 
            { 
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("AllowAccelerators", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.AllowAccelerators;
                
            }
            set 
            { 
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("AllowAccelerators", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.AllowAccelerators = value;
            }
        }
        
        [DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)]
        [DispId(5)]
        public virtual bool LockedView
        {
            get 
            { 
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("LockedView", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.LockedView;
                
            }
            set 
            { 
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("LockedView", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.LockedView = value;
            }
        }

        /// <summary>
        /// Same as Print(false).
        /// </summary>
        public virtual void Print()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("Print", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            ocx.Print(false);
        }

        public virtual void Print(bool fSilent)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("Print", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            ocx.Print(fSilent);
        }
        
        /// <summary>
        /// AxHost calls this after creating the ActiveX object; any exception from GetOcx or the
        /// cast is swallowed, leaving ocx null, so the failure shows up later as
        /// InvalidActiveXStateException on first use.
        /// </summary>
        protected override void AttachInterfaces()
        {
            
            try
            {
                this.ocx = ((PDFXCviewAxLib.IPDFXCpreview)(this.GetOcx()));
            }
            catch (System.Exception)
            {
            }
            
        }
    }
    
    /// <summary>
    /// Signature of handlers for AxCoPDFXCview.OnEvent; the sender passed is the AxCoPDFXCview
    /// control itself and the second argument carries the event data.
    /// </summary>
    public delegate void _IPDFXCviewEvents_OnEventEventHandler(object sender, _IPDFXCviewEvents_OnEventEvent e);
}
