/*
 * Hosts a COM control, identified by its class id, as a Windows Forms control through AxHost.
 * AttachInterfaces stores the control's interface in ocx, and each property and method forwards to
 * it. Until ocx is set, each of them throws InvalidActiveXStateException instead of calling it.
 * CreateSink registers an event multicaster on the control's _AgentEvents connection point, and
 * DetachSink unregisters it. The internal RaiseOn methods turn each callback into the matching
 * .NET event, so subscribers get events only after CreateSink has succeeded.
 */
using System;
using System.ComponentModel;
using System.Runtime.InteropServices;
using System.Windows.Forms;
using AgentObjects;

namespace AxAgentObjects {
/// <summary>
/// DefaultEvent names the event the forms designer wires up when the control is double-clicked,
/// here ActivateInput.
/// </summary>
[DefaultEvent("ActivateInput")]
[AxHost.Clsid("{d45fd31b-5c6e-11d1-9ec1-00c04fd7081f}")]
[DesignTimeVisible(true)]
public class AxAgent: AxHost {

    /// <summary>
    /// This field stays null until AttachInterfaces casts GetOcx() successfully. If that cast
    /// throws, the exception is swallowed and ocx stays null, so every member below keeps throwing
    /// InvalidActiveXStateException.
    /// </summary>
    private AgentObjects.IAgentCtlEx ocx;

    /// <summary>
    /// The multicaster is built with this instance as its argument and is the object registered as
    /// the event sink. The internal RaiseOn methods below are the only way code outside this class
    /// can fire the public events.
    /// </summary>
    private AxAgentEventMulticaster eventMulticaster;

    /// <summary>
    /// The cookie is kept so DetachSink can undo the connection. If CreateSink failed before
    /// assigning it, it is null, and the resulting exception in DetachSink is caught there.
    /// </summary>
    private AxHost.ConnectionPointCookie cookie;

    public AxAgent(): 
            base("d45fd31b-5c6e-11d1-9ec1-00c04fd7081f") {
    }

    /// <summary>
    /// Hidden keeps the designer from writing this runtime-only object into form code, and
    /// Browsable(false) hides it from the property grid. DispId mirrors the member's dispatch id on
    /// the COM interface.
    /// </summary>
    [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
    [DispId(3)]
    [Browsable(false)]
    public virtual AgentObjects.IAgentCtlCharacters Characters {
        // Reading this before the COM object is attached throws, with PropertyGet as the kind of
        // access that failed; the same guard repeats in each accessor below.
        get {
            if ((ocx == null)) {
                throw new AxHost.InvalidActiveXStateException("Characters", AxHost.ActiveXInvokeKind.PropertyGet);
            }
            return ocx.Characters;
        }
    }

    [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
    [DispId(4)]
    [Browsable(false)]
    public virtual AgentObjects.IAgentCtlAudioObjectEx AudioOutput {
        get {
            if ((ocx == null)) {
                throw new AxHost.InvalidActiveXStateException("AudioOutput", AxHost.ActiveXInvokeKind.PropertyGet);
            }
            return ocx.AudioOutput;
        }
    }

    [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
    [DispId(5)]
    [Browsable(false)]
    public virtual AgentObjects.IAgentCtlSpeechInput SpeechInput {
        get {
            if ((ocx == null)) {
                throw new AxHost.InvalidActiveXStateException("SpeechInput", AxHost.ActiveXInvokeKind.PropertyGet);
            }
            return ocx.SpeechInput;
        }
    }

    [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
    [DispId(8)]
    [Browsable(false)]
    public virtual AgentObjects.IAgentCtlPropertySheet PropertySheet {
        get {
            if ((ocx == null)) {
                throw new AxHost.InvalidActiveXStateException("PropertySheet", AxHost.ActiveXInvokeKind.PropertyGet);
            }
            return ocx.PropertySheet;
        }
    }

    [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
    [DispId(12)]
    [Browsable(false)]
    public virtual AgentObjects.IAgentCtlCommandsWindow CommandsWindow {
        get {
            if ((ocx == null)) {
                throw new AxHost.InvalidActiveXStateException("CommandsWindow", AxHost.ActiveXInvokeKind.PropertyGet);
            }
            return ocx.CommandsWindow;
        }
    }

    /// <summary>
    /// Unlike the object-valued properties above, this one has no Browsable(false), so it shows in
    /// the property grid. Hidden still stops a value set at design time from being serialized into
    /// form code.
    /// </summary>
    [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
    [DispId(9)]
    public virtual bool Connected {
        get {
            if ((ocx == null)) {
                throw new AxHost.InvalidActiveXStateException("Connected", AxHost.ActiveXInvokeKind.PropertyGet);
            }
            return ocx.Connected;
        }
        // The setter forwards straight to the COM object. Any error the control raises on the
        // assignment reaches the caller as the interop exception, with nothing caught here.
        set {
            if ((ocx == null)) {
                throw new AxHost.InvalidActiveXStateException("Connected", AxHost.ActiveXInvokeKind.PropertySet);
            }
            ocx.Connected = value;
        }
    }

    /// <summary>
    /// Read-only: the wrapper exposes no setter, so this state can only be observed here.
    /// </summary>
    [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
    [DispId(14)]
    public virtual bool Suspended {
        get {
            if ((ocx == null)) {
                throw new AxHost.InvalidActiveXStateException("Suspended", AxHost.ActiveXInvokeKind.PropertyGet);
            }
            return ocx.Suspended;
        }
    }

    [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
    [DispId(21)]
    public virtual bool RaiseRequestErrors {
        get {
            if ((ocx == null)) {
                throw new AxHost.InvalidActiveXStateException("RaiseRequestErrors", AxHost.ActiveXInvokeKind.PropertyGet);
            }
            return ocx.RaiseRequestErrors;
        }
        // Same forwarding pattern as Connected: the guard reports PropertySet, then the value is
        // passed through unchanged.
        set {
            if ((ocx == null)) {
                throw new AxHost.InvalidActiveXStateException("RaiseRequestErrors", AxHost.ActiveXInvokeKind.PropertySet);
            }
            ocx.RaiseRequestErrors = value;
        }
    }
    
    /// <summary>
    /// Each event below is fired only by its matching RaiseOn method. Names such as ClickEvent,
    /// ShowEvent, HideEvent, MoveEvent and SizeEvent carry a suffix to avoid clashing with
    /// inherited Control members named Click, Show, Hide, Move and Size.
    /// </summary>
    public event _AgentEvents_ActivateInputEventHandler ActivateInput;
    
    public event _AgentEvents_DeactivateInputEventHandler DeactivateInput;
    
    public event _AgentEvents_ClickEventHandler ClickEvent;
    
    public event _AgentEvents_DblClickEventHandler DblClick;
    
    public event _AgentEvents_DragStartEventHandler DragStart;
    
    public event _AgentEvents_DragCompleteEventHandler DragComplete;
    
    public event _AgentEvents_ShowEventHandler ShowEvent;
    
    public event _AgentEvents_HideEventHandler HideEvent;
    
    public event _AgentEvents_RequestStartEventHandler RequestStart;
    
    public event _AgentEvents_RequestCompleteEventHandler RequestComplete;
    
    /// <summary>
    /// Restart, Shutdown and AgentPropertyChange use the plain EventHandler type, so their handlers
    /// receive only sender and EventArgs, with no event-specific fields.
    /// </summary>
    public event EventHandler Restart;
    
    public event EventHandler Shutdown;
    
    public event _AgentEvents_BookmarkEventHandler Bookmark;
    
    public event _AgentEvents_CommandEventHandler Command;
    
    public event _AgentEvents_IdleStartEventHandler IdleStart;
    
    public event _AgentEvents_IdleCompleteEventHandler IdleComplete;
    
    public event _AgentEvents_MoveEventHandler MoveEvent;
    
    public event _AgentEvents_SizeEventHandler SizeEvent;
    
    public event _AgentEvents_BalloonShowEventHandler BalloonShow;
    
    public event _AgentEvents_BalloonHideEventHandler BalloonHide;
    
    public event _AgentEvents_HelpCompleteEventHandler HelpComplete;
    
    public event _AgentEvents_ListenStartEventHandler ListenStart;
    
    public event _AgentEvents_ListenCompleteEventHandler ListenComplete;
    
    public event _AgentEvents_DefaultCharacterChangeEventHandler DefaultCharacterChange;
    
    public event EventHandler AgentPropertyChange;
    
    public event _AgentEvents_ActiveClientChangeEventHandler ActiveClientChange;

    /// <summary>
    /// This overload passes Type.Missing for both arguments through reflection, so the COM call
    /// sees the two optional parameters as omitted rather than supplied. A direct interface call
    /// would require actual values.
    /// </summary>
    public virtual void ShowDefaultCharacterProperties() {
        if ((ocx == null)) {
            throw new AxHost.InvalidActiveXStateException("ShowDefaultCharacterProperties", AxHost.ActiveXInvokeKind.MethodInvoke);
        }
        object[] paramsArray = new object[] {
                Type.Missing,
                Type.Missing};
        // GetMethod looks the method up by name alone, so this works only while the interface
        // declares a single method with that name; otherwise it throws AmbiguousMatchException.
        System.Reflection.MethodInfo methodInfo = typeof(AgentObjects.IAgentCtlEx).GetMethod("ShowDefaultCharacterProperties");
        // Errors raised by the COM method arrive wrapped in TargetInvocationException, unlike the
        // direct call in the other overload.
        methodInfo.Invoke(ocx, paramsArray);
    }
 
    /// <summary>
    /// Both arguments are typed object and forwarded as given, so the COM side decides how to read
    /// them or whether to treat them as missing.
    /// </summary>
    public virtual void ShowDefaultCharacterProperties(object x, object y) {
        if ((ocx == null)) {
            throw new AxHost.InvalidActiveXStateException("ShowDefaultCharacterProperties", AxHost.ActiveXInvokeKind.MethodInvoke);
        }
        ocx.ShowDefaultCharacterProperties(x, y);
    }

    /// <summary>
    /// AxHost calls this to hook up events. Any failure here, including a null ocx, is swallowed,
    /// which leaves the control usable but silent: no public event will fire.
    /// </summary>
    protected override void CreateSink() {
        try {
            eventMulticaster = new AxAgentEventMulticaster(this);
            // Registering on the _AgentEvents connection point is what makes the COM object call
            // into eventMulticaster. The returned cookie must be kept so the sink can later be
            // detached.
            cookie = new AxHost.ConnectionPointCookie(ocx, eventMulticaster, typeof(AgentObjects._AgentEvents));
        }
        catch (Exception ) {
        }
    }

    /// <summary>
    /// AxHost calls this when the event sink is torn down. Disconnect releases the connection point
    /// registration, and exceptions are ignored so teardown proceeds even if the sink was never
    /// connected.
    /// </summary>
    protected override void DetachSink() {
        try {
            cookie.Disconnect();
        }
        catch (Exception ) {
        }
    }

    /// <summary>
    /// The cast to IAgentCtlEx is the only place ocx is assigned. If GetOcx returns an object that
    /// does not implement the interface, the cast fails quietly and the guards stay active.
    /// </summary>
    protected override void AttachInterfaces() {
        try {
            ocx = ((AgentObjects.IAgentCtlEx)(GetOcx()));
        }
        catch (Exception ) {
        }
    }

    /// <summary>
    /// The null test skips the call when nobody has subscribed. Sender and arguments are passed on
    /// exactly as the caller supplied them; every RaiseOn method below repeats this shape for its
    /// own event.
    /// </summary>
    internal void RaiseOnActivateInput(object sender, _AgentEvents_ActivateInputEvent e) {
        if ((ActivateInput != null)) {
            ActivateInput(sender, e);
        }
    }
    
    internal void RaiseOnDeactivateInput(object sender, _AgentEvents_DeactivateInputEvent e) {
        if ((DeactivateInput != null)) {
            DeactivateInput(sender, e);
        }
    }
    
    internal void RaiseOnClickEvent(object sender, _AgentEvents_ClickEvent e) {
        if ((ClickEvent != null)) {
            ClickEvent(sender, e);
        }
    }
    
    internal void RaiseOnDblClick(object sender, _AgentEvents_DblClickEvent e) {
        if ((DblClick != null)) {
            DblClick(sender, e);
        }
    }
    
    internal void RaiseOnDragStart(object sender, _AgentEvents_DragStartEvent e) {
        if ((DragStart != null)) {
            DragStart(sender, e);
        }
    }
    
    internal void RaiseOnDragComplete(object sender, _AgentEvents_DragCompleteEvent e) {
        if ((DragComplete != null)) {
            DragComplete(sender, e);
        }
    }
    
    internal void RaiseOnShowEvent(object sender, _AgentEvents_ShowEvent e) {
        if ((ShowEvent != null)) {
            ShowEvent(sender, e);
        }
    }
    
    internal void RaiseOnHideEvent(object sender, _AgentEvents_HideEvent e) {
        if ((HideEvent != null)) {
            HideEvent(sender, e);
        }
    }
    
    internal void RaiseOnRequestStart(object sender, _AgentEvents_RequestStartEvent e) {
        if ((RequestStart != null)) {
            RequestStart(sender, e);
        }
    }
    
    internal void RaiseOnRequestComplete(object sender, _AgentEvents_RequestCompleteEvent e) {
        if ((RequestComplete != null)) {
            RequestComplete(sender, e);
        }
    }
    
    /// <summary>
    /// For the three EventHandler events, the EventArgs value comes from the caller unchanged; this
    /// method creates none of its own.
    /// </summary>
    internal void RaiseOnRestart(object sender, EventArgs e) {
        if ((Restart != null)) {
            Restart(sender, e);
        }
    }
    
    internal void RaiseOnShutdown(object sender, EventArgs e) {
        if ((Shutdown != null)) {
            Shutdown(sender, e);
        }
    }
    
    internal void RaiseOnBookmark(object sender, _AgentEvents_BookmarkEvent e) {
        if ((Bookmark != null)) {
            Bookmark(sender, e);
        }
    }
    
    internal void RaiseOnCommand(object sender, _AgentEvents_CommandEvent e) {
        if ((Command != null)) {
            Command(sender, e);
        }
    }
    
    internal void RaiseOnIdleStart(object sender, _AgentEvents_IdleStartEvent e) {
        if ((IdleStart != null)) {
            IdleStart(sender, e);
        }
    }
    
    internal void RaiseOnIdleComplete(object sender, _AgentEvents_IdleCompleteEvent e) {
        if ((IdleComplete != null)) {
            IdleComplete(sender, e);
        }
    }
    
    internal void RaiseOnMoveEvent(object sender, _AgentEvents_MoveEvent e) {
        if ((MoveEvent != null)) {
            MoveEvent(sender, e);
        }
    }
    
    internal void RaiseOnSizeEvent(object sender, _AgentEvents_SizeEvent e) {
        if ((SizeEvent != null)) {
            SizeEvent(sender, e);
        }
    }
    
    internal void RaiseOnBalloonShow(object sender, _AgentEvents_BalloonShowEvent e) {
        if ((BalloonShow != null)) {
            BalloonShow(sender, e);
        }
    }
    
    internal void RaiseOnBalloonHide(object sender, _AgentEvents_BalloonHideEvent e) {
        if ((BalloonHide != null)) {
            BalloonHide(sender, e);
        }
    }
    
    internal void RaiseOnHelpComplete(object sender, _AgentEvents_HelpCompleteEvent e) {
        if ((HelpComplete != null)) {
            HelpComplete(sender, e);
        }
    }
    
    internal void RaiseOnListenStart(object sender, _AgentEvents_ListenStartEvent e) {
        if ((ListenStart != null)) {
            ListenStart(sender, e);
        }
    }
    
    internal void RaiseOnListenComplete(object sender, _AgentEvents_ListenCompleteEvent e) {
        if ((ListenComplete != null)) {
            ListenComplete(sender, e);
        }
    }
    
    internal void RaiseOnDefaultCharacterChange(object sender, _AgentEvents_DefaultCharacterChangeEvent e) {
        if ((DefaultCharacterChange != null)) {
            DefaultCharacterChange(sender, e);
        }
    }
    
    internal void RaiseOnAgentPropertyChange(object sender, EventArgs e) {
        if ((AgentPropertyChange != null)) {
            AgentPropertyChange(sender, e);
        }
    }
    
    /// <summary>
    /// This is the last forwarder. An event added to the public list needs both a RaiseOn method
    /// like this one and a caller that invokes it, or it will never fire.
    /// </summary>
    internal void RaiseOnActiveClientChange(object sender, _AgentEvents_ActiveClientChangeEvent e) {
        if ((ActiveClientChange != null)) {
            ActiveClientChange(sender, e);
        }
    }
}
}
