/*
 * Hosts the ActiveX control behind IPDFXCview2 as a Windows Forms control and relays its COM
 * events as a .NET event. AxHost creates the object, AttachInterfaces caches the typed interface
 * in ocx, and CreateSink connects an AxCoPDFXCviewEventMulticaster to the control's
 * _IPDFXCviewEvents connection point. When the control fires OnEvent, the multicaster wraps the
 * arguments in an _IPDFXCviewEvents_OnEventEvent, calls RaiseOnOnEvent on the owning control, and
 * copies the handlers' dataOut back to COM. Most wrapper methods come in pairs: one forwards every
 * argument, the other supplies 0 for flags or other trailing arguments, some through reflection.
 * Every member throws InvalidActiveXStateException while ocx is null.
 */
using System;
using System.Runtime.InteropServices;
using System.ComponentModel;
using System.Windows.Forms;
#pragma warning disable 1591

namespace AxPDFXCviewAxLib
{
    /// <summary>
    /// DefaultEvent makes OnEvent the handler the Forms designer generates when the control is
    /// double-clicked.
    /// </summary>
    [AxHost.Clsid("{fe36f0f3-f082-41b7-9eed-772505a7c054}")]
    [DefaultEvent("OnEvent")]
    [DesignTimeVisible(true)]
    public class AxCoPDFXCview : System.Windows.Forms.AxHost
    {
        /// <summary>
        /// Cached typed interface of the hosted object; null until AttachInterfaces succeeds, and
        /// checked by every member before it forwards a call.
        /// </summary>
        private PDFXCviewAxLib.IPDFXCview2 ocx;
        /// <summary>
        /// COM-visible sink that receives the control's events; created in CreateSink and holds a
        /// reference back to this control.
        /// </summary>
        private AxCoPDFXCviewEventMulticaster eventMulticaster;
        /// <summary>
        /// Handle to the connection point link made in CreateSink; DetachSink disconnects through
        /// it, and it is null if connecting failed.
        /// </summary>
        private System.Windows.Forms.AxHost.ConnectionPointCookie cookie;
        /// <summary>
        /// Backing delegate for OnEvent; null while no handler is attached, updated only through
        /// the lock-free add and remove accessors and read by RaiseOnOnEvent.
        /// </summary>
        private _IPDFXCviewEvents_OnEventEventHandler _IPDFXCviewEvents_OnEventEvent;
        /// <summary>
        ///  Creates a new AxCoPDFXCview.
        /// </summary>
        public AxCoPDFXCview() 
            :base("fe36f0f3-f082-41b7-9eed-772505a7c054")
        {
        }
        
        /// <summary>
        /// Hidden keeps the Forms designer from serializing this value, so it must be set at run
        /// time once the control has been created and ocx is attached.
        /// </summary>
        [DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)]
        [DispId(30)]
        public virtual string Src
        {
            get 
            { 
                // With no attached interface the accessor throws InvalidActiveXStateException
                // naming the property and the kind of access, rather than a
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
        
        [DispId(31)]
        [DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)]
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
        
        [DispId(32)]
        [DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)]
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
        
        [DispId(33)]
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
        [DispId(34)]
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
        
#region AxHost._IPDFXCviewEvents Support
        /// <summary>
        /// Custom accessors update the backing field without a lock: each pass reads the current
        /// delegate, builds a combined one and stores it with CompareExchange only if the field
        /// still holds what was read.
        /// </summary>
        public event _IPDFXCviewEvents_OnEventEventHandler OnEvent
        {
            add
            {
                _IPDFXCviewEvents_OnEventEventHandler _OnEventEventHandler;
                _OnEventEventHandler = this._IPDFXCviewEvents_OnEventEvent;
                _IPDFXCviewEvents_OnEventEventHandler prevHandler;
                do
                {
                    prevHandler = _OnEventEventHandler;
                    // Combining with a null list just returns value, so the first handler added
                    // becomes the whole list.
                    _IPDFXCviewEvents_OnEventEventHandler newHandler = ((_IPDFXCviewEvents_OnEventEventHandler)(System.Delegate.Combine(prevHandler, value)));
                    _OnEventEventHandler = System.Threading.Interlocked.CompareExchange(ref this._IPDFXCviewEvents_OnEventEvent, newHandler, prevHandler);
                }
                while ((object.ReferenceEquals(_OnEventEventHandler, prevHandler) == false));
            }
            remove
            {
                _IPDFXCviewEvents_OnEventEventHandler _OnEventEventHandler;
                _OnEventEventHandler = this._IPDFXCviewEvents_OnEventEvent;
                _IPDFXCviewEvents_OnEventEventHandler prevHandler;
                do
                {
                    prevHandler = _OnEventEventHandler;
                    // Delegate.Remove returns null when the last handler goes and the same list
                    // when value is not in it, in which case the exchange stores an unchanged
                    // field.
                    _IPDFXCviewEvents_OnEventEventHandler removeHandler = ((_IPDFXCviewEvents_OnEventEventHandler)(System.Delegate.Remove(prevHandler, value)));
                    _OnEventEventHandler = System.Threading.Interlocked.CompareExchange(ref this._IPDFXCviewEvents_OnEventEvent, removeHandler, prevHandler);
                }
                while ((object.ReferenceEquals(_OnEventEventHandler, prevHandler) == false));
            }
        }
#endregion
#region Wrapper for Method IPDFXCview DoVerb
        
        /// <summary>
        /// Same as the five-argument overload with flags 0.
        /// </summary>
        public virtual void DoVerb(string objectName, string operationName, object dataIn, out object dataOut)
        {
           
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("DoVerb", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            ocx.DoVerb(objectName, operationName, dataIn, out dataOut, 0);
            
        }
        public virtual void DoVerb(string objectName, string operationName, object dataIn, out object dataOut, int flags)
        {
            
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("DoVerb", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            ocx.DoVerb(objectName, operationName, dataIn, out dataOut, flags);
            
        }

        /// <summary>
        /// Forwards a result code to the control, which writes its text to text.
        /// </summary>
        public virtual void GetTextFromResult(int result, out string text)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("GetTextFromResult", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            ocx.GetTextFromResult(result, out text);
        }

        public virtual void GetDocumentFromName(string name, out int iD)
        {
            
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("GetDocumentFromName", AxHost.ActiveXInvokeKind.MethodInvoke);
            }

            // The call goes through reflection with an argument array; MethodInfo.Invoke writes
            // out and ref results back into that array, so slot 1 holds the document id afterwards
            // and slot 2, the eaten count, is sent as 0 and ignored.
            object[] _args = new object[] {
                    name,
                    null,
                    ((System.Int32)(0))};
            Type targ = typeof(PDFXCviewAxLib.IPDFXCview2);
            System.Reflection.MethodInfo mInfo = targ.GetMethod("GetDocumentFromName");
            // Errors raised by the control reach the caller wrapped in TargetInvocationException
            // here, unlike the direct-call overloads.
            mInfo.Invoke(ocx, _args);
            // Unboxes the id written into slot 1; the cast throws if that slot does not hold a
            // boxed int.
            iD = ((int)(_args[1]));
        }

        /// <summary>
        /// Direct call; eaten is passed in and receives whatever count the control writes back.
        /// </summary>
        public virtual void GetDocumentFromName(string name, out int iD, ref int eaten)
        {
            
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("GetDocumentFromName", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            ocx.GetDocumentFromName(name, out iD, ref eaten);
            
        }
#endregion
#region Wrapper for Method IPDFXCview GetViewObjectFromName
        public virtual void GetViewObjectFromName(string name, out int type, out int iD, out string properName)
        {
           
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("GetViewObjectFromName", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // Same reflection pattern: slots 1 to 3 collect type, id and proper name after Invoke,
            // while the trailing eaten slot is sent as 0 and its result dropped.
            object[] _args = new object[] {
                    name,
                    null,
                    null,
                    null,
                    ((System.Int32)(0))};
            Type targ = typeof(PDFXCviewAxLib.IPDFXCview2);
            System.Reflection.MethodInfo mInfo = targ.GetMethod("GetViewObjectFromName");
            mInfo.Invoke(ocx, _args);
            type = ((int)(_args[1]));
            iD = ((int)(_args[2]));
            properName = ((string) (_args[3]));
            
        }
        
        /// <summary>
        /// Direct call that also returns eaten to the caller.
        /// </summary>
        public virtual void GetViewObjectFromName(string name, out int type, out int iD, out string properName, out int eaten)
        {
            
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("GetViewObjectFromName", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            ocx.GetViewObjectFromName(name, out type, out iD, out properName, out eaten);

        }
#endregion

        public virtual void OpenDocument(string sourceFileName)
        {
           
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("OpenDocument", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // Reflection call passing the string "0" in the password slot, 0 as the id placeholder
            // and 0 flags; the id the control writes back into slot 2 is discarded, so callers
            // needing it use the four-argument overload.
            object[] _args = new object[] {
                    sourceFileName,
                    "0",
                    ((System.Int32)(0)),
                    ((System.Int32)(0))};
            Type targ = typeof(PDFXCviewAxLib.IPDFXCview2);
            System.Reflection.MethodInfo mInfo = targ.GetMethod("OpenDocument");
            mInfo.Invoke(ocx, _args);
            
        }
        
        /// <summary>
        /// Direct call returning the new document's id in iD.
        /// </summary>
        public virtual void OpenDocument(string sourceFileName, string openPassword, out int iD, int flags)
        {
            
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("OpenDocument", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            ocx.OpenDocument(sourceFileName, openPassword, out iD, flags);

        }

        public virtual void CloseDocument(int iD)
        {
            
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("CloseDocument", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // Same as CloseDocument(iD, 0); PrintDocument, ExportDocument, FlushDocument and
            // ActivateDocument below follow the same pattern of a one-argument overload passing 0
            // flags.
            ocx.CloseDocument(iD, 0);
            
        }
        
        public virtual void CloseDocument(int iD, int flags)
        {
            
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("CloseDocument", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            ocx.CloseDocument(iD, flags);
            
        }

        public virtual void PrintDocument(int iD)
        {
            
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("PrintDocument", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            ocx.PrintDocument(iD, 0);
            
        }
        
        public virtual void PrintDocument(int iD, int flags)
        {
            
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("PrintDocument", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            ocx.PrintDocument(iD, flags);
            
        }

        public virtual void ExportDocument(int iD)
        {
            
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("ExportDocument", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            ocx.ExportDocument(iD, 0);
            
        }
        
        public virtual void ExportDocument(int iD, int flags)
        {
            
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("ExportDocument", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            ocx.ExportDocument(iD, flags);
            
        }

        public virtual void FlushDocument(int iD)
        {
            
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("FlushDocument", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            ocx.FlushDocument(iD, 0);
            
        }
        
        public virtual void FlushDocument(int iD, int flags)
        {
            
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("FlushDocument", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            ocx.FlushDocument(iD, flags);
            
        }

        public virtual void SaveDocument(int iD)
        {
            
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("SaveDocument", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // Reflection call passing iD, the string "0" as destination name, 0 save mode and 0
            // flags; nothing is read back from the array.
            object[] _args = new object[] {
                    iD,
                    "0",
                    ((System.Int32)(0)),
                    ((System.Int32)(0))};
            Type targ = typeof(PDFXCviewAxLib.IPDFXCview2);
            System.Reflection.MethodInfo mInfo = targ.GetMethod("SaveDocument");
            mInfo.Invoke(ocx, _args);
            
        }
        
        /// <summary>
        /// Direct call with all four arguments forwarded unchanged.
        /// </summary>
        public virtual void SaveDocument(int iD, string destFileName, int saveMode, int flags)
        {
            
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("SaveDocument", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            ocx.SaveDocument(iD, destFileName, saveMode, flags);
            
        }

        public virtual void ActivateDocument(int iD)
        {
            
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("ActivateDocument", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            ocx.ActivateDocument(iD, 0);
            
        }
        
        public virtual void ActivateDocument(int iD, int flags)
        {
            
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("ActivateDocument", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            ocx.ActivateDocument(iD, flags);
            
        }

        #region Wrapper for Method IPDFXCview GetActiveDocument
        public virtual void GetActiveDocument(out int iD)
        {
            
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("GetActiveDocument", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            ocx.GetActiveDocument(out iD);
            
        }
#endregion
#region Wrapper for Method IPDFXCview GetDocumentsCount
        public virtual void GetDocumentsCount(out int count)
        {
            
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("GetDocumentsCount", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            ocx.GetDocumentsCount(out count);
            
        }
        #endregion
        #region Wrapper for Method IPDFXCview GetDocumentID
        /// <summary>
        /// Maps a position in the control's document list to a document id; GetDocumentIndex below
        /// does the reverse, and GetDocumentsCount gives the number of positions.
        /// </summary>
        public virtual void GetDocumentID(int index, out int iD)
        {
        
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("GetDocumentID", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            ocx.GetDocumentID(index, out iD);
        
        }
        #endregion

        #region Wrapper for Method IPDFXCview GetDocumentIndex
        public virtual void GetDocumentIndex(int iD, out int index)
        {
            
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("GetDocumentIndex", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            ocx.GetDocumentIndex(iD, out index);
            
        }
#endregion
#region Wrapper for Method IPDFXCview CloseAllDocuments

        public virtual void CloseAllDocuments()
        {

            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("CloseAllDocuments", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // Same as CloseAllDocuments(0).
            ocx.CloseAllDocuments(0);

        }

        public virtual void CloseAllDocuments(int flags)
        {

            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("CloseAllDocuments", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            ocx.CloseAllDocuments(flags);

        }
#endregion
        #region Wrapper for Method IPDFXCview ApplyAllCachedChanges
        /// <summary>
        /// Forwards to the control with no arguments; DiscardAllCachedChanges below is the
        /// counterpart call.
        /// </summary>
        public virtual void ApplyAllCachedChanges()
        {

            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("ApplyAllCachedChanges", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            ocx.ApplyAllCachedChanges();

        }
        #endregion
        #region Wrapper for Method IPDFXCview DiscardAllCachedChanges
        public virtual void DiscardAllCachedChanges()
        {

            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("DiscardAllCachedChanges", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            ocx.DiscardAllCachedChanges();

        }
        #endregion

        public virtual void RunJavaScript(string script)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("RunJavaScript", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // Reflection call passing the string "0" in the result slot, 0 as document id and 0
            // flags; the result the control writes back into slot 1 is discarded, so callers
            // needing it use the four-argument overload.
            object[] _args = new object[] {
                    script,
                    "0",
                    ((System.Int32)(0)),
                    ((System.Int32)(0))};
            Type targ = typeof(PDFXCviewAxLib.IPDFXCview2);
            System.Reflection.MethodInfo mInfo = targ.GetMethod("RunJavaScript");
            mInfo.Invoke(ocx, _args);
        }

        #region Wrapper for Method IPDFXCview RunJavaScript
        /// <summary>
        /// Direct call; result receives the control's output and iD selects the document the script
        /// runs against.
        /// </summary>
        public virtual void RunJavaScript(string script, out string result, int iD, int flags)
        {

            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("RunJavaScript", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            ocx.RunJavaScript(script, out result, iD, flags);

        }
#endregion
#region Wrapper for Method IPDFXCview DoDocumentVerb

        /// <summary>
        /// Same as the six-argument overload with flags 0.
        /// </summary>
        public virtual void DoDocumentVerb(int iD, string objectName, string operationName, object dataIn, out object dataOut)
        {
          
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("DoDocumentVerb", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            ocx.DoDocumentVerb(iD, objectName, operationName, dataIn, out dataOut, 0);
            
        }
        
        public virtual void DoDocumentVerb(int iD, string objectName, string operationName, object dataIn, out object dataOut, int flags)
        {
            
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("DoDocumentVerb", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            ocx.DoDocumentVerb(iD, objectName, operationName, dataIn, out dataOut, flags);
            
        }
#endregion
#region Wrapper for Method IPDFXCview GetProperty
        /// <summary>
        /// Same as GetProperty(name, out dataOut, 0); SetProperty, GetDocumentProperty and
        /// SetDocumentProperty follow the same overload pattern.
        /// </summary>
        public virtual void GetProperty(string name, out object dataOut)
        {
           
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("GetProperty", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            ocx.GetProperty(name, out dataOut, ((int)(0)));
            
        }
        
        public virtual void GetProperty(string name, out object dataOut, int flags)
        {
            
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("GetProperty", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            ocx.GetProperty(name, out dataOut, flags);

        }
#endregion
#region Wrapper for Method IPDFXCview SetProperty
        public virtual void SetProperty(string name, object dataIn)
        {
           
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("SetProperty", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            ocx.SetProperty(name, dataIn, ((int)(0)));
            
        }
        public virtual void SetProperty(string name, object dataIn, int flags)
        {

            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("SetProperty", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            ocx.SetProperty(name, dataIn, flags);
        }
        #endregion

#region Wrapper for Method IPDFXCview GetDocumentProperty
        public virtual void GetDocumentProperty(int iD, string name, out object dataOut)
        {

            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("GetDocumentProperty", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            ocx.GetDocumentProperty(iD, name, out dataOut, ((int)(0)));

        }
        public virtual void GetDocumentProperty(int iD, string name, out object dataOut, int flags)
        {

            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("GetDocumentProperty", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            ocx.GetDocumentProperty(iD, name, out dataOut, flags);
        }
        #endregion
#region Wrapper for Method IPDFXCview SetDocumentProperty
        public virtual void SetDocumentProperty(int iD, string name, object dataIn)
        {

            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("SetDocumentProperty", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            ocx.SetDocumentProperty(iD, name, dataIn, ((int)(0)));

        }
        public virtual void SetDocumentProperty(int iD, string name, object dataIn, int flags)
        {

            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("SetDocumentProperty", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            ocx.SetDocumentProperty(iD, name, dataIn, flags);
        }
#endregion
        #region Wrapper for Method IPDFXCview SetDevInfo
        public virtual void SetDevInfo(string key, string code)
        {

            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("SetDevInfo", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            ocx.SetDevInfo(key, code);

        }
        #endregion
#region Wrapper for Method IPDFXCview GetVersionInfo
        public virtual void GetVersionInfo(out string clientVersion, out string serverVersion)
        {

            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("GetVersionInfo", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            ocx.GetVersionInfo(out clientVersion, out serverVersion);

        }
#endregion
#region Wrapper for Method IPDFXCview LoadSettings
        public virtual void LoadSettings(object dataIn)
        {

            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("LoadSettings", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            ocx.LoadSettings(dataIn);

        }
#endregion
#region Wrapper for Method IPDFXCview SaveSettings
        /// <summary>
        /// dataInOut is passed by reference so the control can both read the caller's value and
        /// replace it with the saved settings.
        /// </summary>
        public virtual void SaveSettings(ref object dataInOut)
        {

            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("SaveSettings", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            ocx.SaveSettings(ref dataInOut);

        }
#endregion

#region Wrapper for Property IPDFXCview get_Property
        /// <summary>
        /// Exposes the control's indexed Property getter as a method taking the name and flags,
        /// returning the value the control gives back.
        /// </summary>
        public virtual object get_Property(string name, int flags)
        {

            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("get_Property", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            object retVal = ocx.get_Property(name, flags);
            return retVal;

        }
#endregion
#region Wrapper for Property IPDFXCview set_Property

        /// <summary>
        /// Setter counterpart of get_Property; despite its name, dataOut is the value being
        /// written, passed after name and flags.
        /// </summary>
        public virtual void set_Property(string name, int flags, object dataOut)
        {

            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("set_Property", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            ocx.set_Property(name, flags, dataOut);

        }
#endregion

        /// <summary>
        /// AxHost calls this to hook up events: the multicaster is created and connected to the
        /// control's _IPDFXCviewEvents connection point. If either step throws, the exception is
        /// swallowed and OnEvent handlers never run.
        /// </summary>
        protected override void CreateSink()
        {

            try
            {
                this.eventMulticaster = new AxCoPDFXCviewEventMulticaster(this);
                this.cookie = new AxHost.ConnectionPointCookie(this.ocx, this.eventMulticaster, typeof(PDFXCviewAxLib._IPDFXCviewEvents));

            }
            catch (System.Exception)
            {
            }

        }
        /// <summary>
        /// AxHost calls this when tearing down the event link; disconnecting releases the
        /// connection made in CreateSink, and any exception, including the one from a null cookie
        /// after a failed CreateSink, is swallowed.
        /// </summary>
        protected override void DetachSink()
        {
            
            try
            {
                this.cookie.Disconnect();
            }
            catch (System.Exception)
            {
            }
            
        }
        
        /// <summary>
        /// AxHost calls this after creating the ActiveX object; if GetOcx or the cast throws, the
        /// exception is swallowed and ocx stays null, so the failure surfaces later as
        /// InvalidActiveXStateException.
        /// </summary>
        protected override void AttachInterfaces()
        {
            
            try
            {
                this.ocx = ((PDFXCviewAxLib.IPDFXCview2)(this.GetOcx()));
            }
            catch (System.Exception)
            {
            }
            
        }
        
        /// <summary>
        /// Called by the multicaster for each COM event; passes the same event object to every
        /// handler in turn, so a handler can read dataOut set by an earlier one. With no handlers
        /// attached the call does nothing.
        /// </summary>
        internal void RaiseOnOnEvent(object sender, _IPDFXCviewEvents_OnEventEvent e)
        {
            
            if ((this._IPDFXCviewEvents_OnEventEvent != null))
            {
                this._IPDFXCviewEvents_OnEventEvent(sender, e);
            }
            
        }

    }
    
    /// <summary>
    ///Provides data for the IPDFXCviewEvents.OnEvent event.
    ///</summary>
    public class _IPDFXCviewEvents_OnEventEvent
    {
        
        /// <summary>
        /// Public fields rather than properties so handlers can write dataOut directly; the
        /// multicaster reads it back after all handlers have run.
        /// </summary>
        public int type;
        
        public string name;
        
        public object dataIn;
        
        /// <summary>
        /// Not set by the constructor, so it stays null unless a handler assigns it; whichever
        /// handler assigns it last decides what the control receives.
        /// </summary>
        public object dataOut;
        
        public int flags;
        /// <summary>
        ///Initializes a new instance of the  /// <see cref="_IPDFXCviewEvents_OnEventEvent"/> class.
        ///</summary>
        public _IPDFXCviewEvents_OnEventEvent(int type, string name, object dataIn, int flags)
        {
            // Copies the incoming event arguments; dataOut is left at its default for handlers to
            // fill.
            this.type = type;
            this.name = name;
            this.dataIn = dataIn;
            this.flags = flags;
        }
    }
    
    /// <summary>
    /// ClassInterfaceType.None means COM sees this object only through the interfaces it
    /// implements, here _IPDFXCviewEvents, which is what the connection point expects of a sink.
    /// </summary>
    [ClassInterface(ClassInterfaceType.None)]
    public class AxCoPDFXCviewEventMulticaster : PDFXCviewAxLib._IPDFXCviewEvents
    {
        
        /// <summary>
        /// Owning control whose RaiseOnOnEvent receives every event; set once in the constructor.
        /// </summary>
        private AxCoPDFXCview parent;
        
        public AxCoPDFXCviewEventMulticaster(AxCoPDFXCview parent)
        {
            this.parent = parent;
        }
        
        /// <summary>
        /// Entry point the control calls for each event: wraps the arguments, lets the owning
        /// control run its OnEvent handlers with itself as sender, then returns their answer.
        /// </summary>
        public virtual void OnEvent(int type, string name, object dataIn, out object dataOut, int flags)
        {
            
            _IPDFXCviewEvents_OnEventEvent e = new _IPDFXCviewEvents_OnEventEvent(type, name, dataIn, flags);

            this.parent.RaiseOnOnEvent(this.parent, e);
            // The COM out parameter takes whatever the handlers left in e.dataOut, which is null
            // when no handler set it or none is attached.
            dataOut = e.dataOut;
        }
    }
}
