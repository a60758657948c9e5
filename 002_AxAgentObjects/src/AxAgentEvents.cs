/*
 * Turns callbacks that arrive through the _AgentEvents interface into .NET-style events on an
 * AxAgent. AxAgentEventMulticaster implements that interface. For each callback it packs the
 * arguments into the matching event class, or into a plain System.EventArgs when the callback has
 * no arguments. It then passes that object, with the AxAgent as sender, to the parent's matching
 * RaiseOn method. The delegates declared first give handlers a typed (sender, args) signature for
 * the event classes. The only state is the parent reference fixed at construction, so the
 * multicaster has to be built with the AxAgent it reports to.
 */
using System;
using System.Runtime.InteropServices;
using AgentObjects;

namespace AxAgentObjects
{
    #region Event handler delegates

    /// <summary>
    /// Handler signature that pairs a sender with the ActivateInput argument object. All the
    /// delegates below share this (object sender, args) shape, each bound to the event class whose
    /// name it repeats, so a handler for one event cannot be attached to another without a compile
    /// error.
    /// </summary>
    public delegate void _AgentEvents_ActivateInputEventHandler(
        object sender, _AgentEvents_ActivateInputEvent e);
    public delegate void _AgentEvents_ActiveClientChangeEventHandler(
        object sender, _AgentEvents_ActiveClientChangeEvent e);
    public delegate void _AgentEvents_BalloonHideEventHandler(
        object sender, _AgentEvents_BalloonHideEvent e);
    public delegate void _AgentEvents_BalloonShowEventHandler(
        object sender, _AgentEvents_BalloonShowEvent e);
    public delegate void _AgentEvents_BookmarkEventHandler(
        object sender, _AgentEvents_BookmarkEvent e);
    public delegate void _AgentEvents_ClickEventHandler(
        object sender, _AgentEvents_ClickEvent e);
    public delegate void _AgentEvents_CommandEventHandler(
        object sender, _AgentEvents_CommandEvent e);
    public delegate void _AgentEvents_DblClickEventHandler(
        object sender, _AgentEvents_DblClickEvent e);
    public delegate void _AgentEvents_DeactivateInputEventHandler(
        object sender, _AgentEvents_DeactivateInputEvent e);
    public delegate void _AgentEvents_DefaultCharacterChangeEventHandler(
        object sender, _AgentEvents_DefaultCharacterChangeEvent e);
    public delegate void _AgentEvents_DragCompleteEventHandler(
        object sender, _AgentEvents_DragCompleteEvent e);
    public delegate void _AgentEvents_DragStartEventHandler(
        object sender, _AgentEvents_DragStartEvent e);
    public delegate void _AgentEvents_HelpCompleteEventHandler(
        object sender, _AgentEvents_HelpCompleteEvent e);
    public delegate void _AgentEvents_HideEventHandler(
        object sender, _AgentEvents_HideEvent e);
    public delegate void _AgentEvents_IdleCompleteEventHandler(
        object sender, _AgentEvents_IdleCompleteEvent e);
    public delegate void _AgentEvents_IdleStartEventHandler(
        object sender, _AgentEvents_IdleStartEvent e);
    public delegate void _AgentEvents_ListenCompleteEventHandler(
        object sender, _AgentEvents_ListenCompleteEvent e);
    public delegate void _AgentEvents_ListenStartEventHandler(
        object sender, _AgentEvents_ListenStartEvent e);
    public delegate void _AgentEvents_MoveEventHandler(
        object sender, _AgentEvents_MoveEvent e);
    public delegate void _AgentEvents_RequestCompleteEventHandler(
        object sender, _AgentEvents_RequestCompleteEvent e);
    public delegate void _AgentEvents_RequestStartEventHandler(
        object sender, _AgentEvents_RequestStartEvent e);
    public delegate void _AgentEvents_ShowEventHandler(
        object sender, _AgentEvents_ShowEvent e);
    public delegate void _AgentEvents_SizeEventHandler(
        object sender, _AgentEvents_SizeEvent e);

    #endregion


    #region Event classes

    // ActivateInput event
    public class _AgentEvents_ActivateInputEvent
    {
        /// <summary>
        /// Public mutable field, read and writable by any handler that receives the object.
        /// </summary>
        public string characterID;
        /// <summary>
        /// Stores the identifier as given, with no validation, so a null or empty string from the
        /// caller reaches handlers unchanged.
        /// </summary>
        public _AgentEvents_ActivateInputEvent(string characterID)
        {
            this.characterID = characterID;
        }
    }

    // DeactivateInput event
    public class _AgentEvents_DeactivateInputEvent
    {
        /// <summary>
        /// Same shape as ActivateInput but a separate type, so the two events cannot be confused in
        /// a handler signature.
        /// </summary>
        public string characterID;
        public _AgentEvents_DeactivateInputEvent(string characterID)
        {
            this.characterID = characterID;
        }
    }

    // Click event
    public class _AgentEvents_ClickEvent
    {
        public string characterID;
        /// <summary>
        /// button, shift, x and y are kept as 16-bit values exactly as received, so each holds
        /// -32768 to 32767 and no conversion or range check happens here.
        /// </summary>
        public short button;
        public short shift;
        public short x;
        public short y;
        /// <summary>
        /// Argument order is characterID, button, shift, x, y; the four shorts are interchangeable
        /// to the compiler, so callers must keep this order or values land in the wrong fields
        /// silently.
        /// </summary>
        public _AgentEvents_ClickEvent(
            string characterID, short button, short shift, short x, short y)
        {
            this.characterID = characterID;
            this.button = button;
            this.shift = shift;
            this.x = x;
            this.y = y;
        }
    }

    // DblClick event
    public class _AgentEvents_DblClickEvent
    {
        /// <summary>
        /// Field layout is identical to the Click event; a distinct class keeps double-click
        /// handlers type-separate from single-click ones.
        /// </summary>
        public string characterID;
        public short button;
        public short shift;
        public short x;
        public short y;
        public _AgentEvents_DblClickEvent(
            string characterID, short button, short shift, short x, short y)
        {
            this.characterID = characterID;
            this.button = button;
            this.shift = shift;
            this.x = x;
            this.y = y;
        }
    }

    // DragStart event
    public class _AgentEvents_DragStartEvent
    {
        /// <summary>
        /// Same five-field layout as Click, with the same order rule in its constructor.
        /// </summary>
        public string characterID;
        public short button;
        public short shift;
        public short x;
        public short y;
        public _AgentEvents_DragStartEvent(
            string characterID, short button, short shift, short x, short y)
        {
            this.characterID = characterID;
            this.button = button;
            this.shift = shift;
            this.x = x;
            this.y = y;
        }
    }

    // DragComplete event
    public class _AgentEvents_DragCompleteEvent
    {
        /// <summary>
        /// Mirrors DragStart so start and completion carry the same set of values.
        /// </summary>
        public string characterID;
        public short button;
        public short shift;
        public short x;
        public short y;
        public _AgentEvents_DragCompleteEvent(
            string characterID, short button, short shift, short x, short y)
        {
            this.characterID = characterID;
            this.button = button;
            this.shift = shift;
            this.x = x;
            this.y = y;
        }
    }

    // Show event
    public class _AgentEvents_ShowEvent
    {
        public string characterID;
        /// <summary>
        /// The cause arrives as a raw short and is stored without mapping to named values, so
        /// handlers must interpret the number themselves.
        /// </summary>
        public short cause;
        public _AgentEvents_ShowEvent(string characterID, short cause)
        {
            this.characterID = characterID;
            this.cause = cause;
        }
    }

    // Hide event
    public class _AgentEvents_HideEvent
    {
        public string characterID;
        /// <summary>
        /// Raw short cause, handled the same way as in the Show event.
        /// </summary>
        public short cause;
        public _AgentEvents_HideEvent(string characterID, short cause)
        {
            this.characterID = characterID;
            this.cause = cause;
        }
    }

    // RequestStart event
    public class _AgentEvents_RequestStartEvent
    {
        /// <summary>
        /// Typed as object, so handlers have to cast it to whatever request type they expect;
        /// nothing here checks the runtime type.
        /// </summary>
        public object request;
        public _AgentEvents_RequestStartEvent(object request)
        {
            this.request = request;
        }
    }

    // RequestComplete event
    public class _AgentEvents_RequestCompleteEvent
    {
        /// <summary>
        /// Untyped like the RequestStart request; a handler matching start and completion must
        /// compare these objects itself.
        /// </summary>
        public object request;
        public _AgentEvents_RequestCompleteEvent(object request)
        {
            this.request = request;
        }
    }

    // Bookmark event
    public class _AgentEvents_BookmarkEvent
    {
        /// <summary>
        /// The one 32-bit numeric payload in these classes, so bookmark values beyond the 16-bit
        /// range used elsewhere are kept intact.
        /// </summary>
        public int bookmarkID;
        public _AgentEvents_BookmarkEvent(int bookmarkID)
        {
            this.bookmarkID = bookmarkID;
        }
    }

    // Command event
    public class _AgentEvents_CommandEvent
    {
        /// <summary>
        /// Passed through as object with no inspection; handlers decide how to read it.
        /// </summary>
        public object userInput;
        public _AgentEvents_CommandEvent(object userInput)
        {
            this.userInput = userInput;
        }
    }

    // IdleStart event
    public class _AgentEvents_IdleStartEvent
    {
        public string characterID;
        public _AgentEvents_IdleStartEvent(string characterID)
        {
            this.characterID = characterID;
        }
    }

    // IdleComplete event
    public class _AgentEvents_IdleCompleteEvent
    {
        public string characterID;
        public _AgentEvents_IdleCompleteEvent(string characterID)
        {
            this.characterID = characterID;
        }
    }

    // Move event
    public class _AgentEvents_MoveEvent
    {
        public string characterID;
        /// <summary>
        /// x and y come before cause, matching the constructor's parameter order; a call with them
        /// swapped would still compile.
        /// </summary>
        public short x;
        public short y;
        public short cause;
        public _AgentEvents_MoveEvent(
            string characterID, short x, short y, short cause)
        {
            this.characterID = characterID;
            this.x = x;
            this.y = y;
            this.cause = cause;
        }
    }

    // Size event
    public class _AgentEvents_SizeEvent
    {
        public string characterID;
        /// <summary>
        /// Width and height are shorts, so sizes above 32767 cannot be represented by this event.
        /// </summary>
        public short width;
        public short height;
        public _AgentEvents_SizeEvent(
            string characterID, short width, short height)
        {
            this.characterID = characterID;
            this.width = width;
            this.height = height;
        }
    }

    // BalloonShow event
    public class _AgentEvents_BalloonShowEvent
    {
        public string characterID;
        public _AgentEvents_BalloonShowEvent(string characterID)
        {
            this.characterID = characterID;
        }
    }

    // BalloonHide event
    public class _AgentEvents_BalloonHideEvent
    {
        public string characterID;
        public _AgentEvents_BalloonHideEvent(string characterID)
        {
            this.characterID = characterID;
        }
    }

    // HelpComplete event
    public class _AgentEvents_HelpCompleteEvent
    {
        public string characterID;
        /// <summary>
        /// Holds a second string beside characterID; the constructor takes characterID first, then
        /// name, then cause.
        /// </summary>
        public string name;
        public short cause;
        public _AgentEvents_HelpCompleteEvent(
            string characterID, string name, short cause)
        {
            this.characterID = characterID;
            this.name = name;
            this.cause = cause;
        }
    }

    // ListenStart event
    public class _AgentEvents_ListenStartEvent
    {
        public string characterID;
        public _AgentEvents_ListenStartEvent(string characterID)
        {
            this.characterID = characterID;
        }
    }

    // ListenComplete event
    public class _AgentEvents_ListenCompleteEvent
    {
        public string characterID;
        public short cause;
        public _AgentEvents_ListenCompleteEvent(
            string characterID, short cause)
        {
            this.characterID = characterID;
            this.cause = cause;
        }
    }

    // DefaultCharacterChange event
    public class _AgentEvents_DefaultCharacterChangeEvent
    {
        /// <summary>
        /// Kept as text rather than parsed into a Guid, so malformed identifiers are not rejected
        /// at this point.
        /// </summary>
        public string gUID;
        public _AgentEvents_DefaultCharacterChangeEvent(string gUID)
        {
            this.gUID = gUID;
        }
    }

    // ActiveClientChange event
    public class _AgentEvents_ActiveClientChangeEvent
    {
        public string characterID;
        /// <summary>
        /// Boolean flag paired with the character identifier, stored as received.
        /// </summary>
        public bool active;
        public _AgentEvents_ActiveClientChangeEvent(
            string characterID, bool active)
        {
            this.characterID = characterID;
            this.active = active;
        }
    }

    #endregion

    /// <summary>
    /// With no class interface generated, COM clients can reach this object only through the
    /// interfaces it implements, here _AgentEvents, which is the path every callback below is
    /// expected to come in on.
    /// </summary>
    [ClassInterface(ClassInterfaceType.None)]
    public class AxAgentEventMulticaster : _AgentEvents
    {
        /// <summary>
        /// Sole state of the multicaster. It is set once in the constructor and used by every
        /// callback as both the target of the RaiseOn call and the sender handed to handlers.
        /// </summary>
        private AxAgent parent;

        /// <summary>
        /// The parent is not checked for null; a null parent passes construction and only fails
        /// with a NullReferenceException on the first callback.
        /// </summary>
        public AxAgentEventMulticaster(AxAgent parent)
        {
            this.parent = parent;
        }

        #region _AgentEvents Members

        /// <summary>
        /// Methods are virtual, so a derived multicaster can override a callback to filter or
        /// adjust arguments and then call the base version to keep forwarding.
        /// </summary>
        public virtual void ActivateInput(string characterID)
        {
            // A fresh argument object is built per callback, so a handler that keeps a reference
            // does not see its fields replaced by a later callback.
            _AgentEvents_ActivateInputEvent _e = new _AgentEvents_ActivateInputEvent(characterID);
            // Passing the parent rather than this as sender means handlers see the AxAgent, not
            // the multicaster, as the event source.
            this.parent.RaiseOnActivateInput(this.parent, _e);
        }

        public virtual void DeactivateInput(string characterID)
        {
            _AgentEvents_DeactivateInputEvent _e = new _AgentEvents_DeactivateInputEvent(characterID);
            this.parent.RaiseOnDeactivateInput(this.parent, _e);
        }

        public virtual void Click(string characterID, short button, short shift, 
			short x, short y)
        {
            _AgentEvents_ClickEvent _e = new _AgentEvents_ClickEvent(characterID, button, shift, x, y);
            // Forwards the five click values unchanged, in the constructor's order; nothing is
            // translated between the interface call and the event object.
            this.parent.RaiseOnClickEvent(this.parent, _e);
        }

        public virtual void DblClick(string characterID, short button, short shift, 
			short x, short y)
        {
            _AgentEvents_DblClickEvent _e = new _AgentEvents_DblClickEvent(characterID, button, shift, x, y);
            // Uses the DblClick raise method, so double clicks reach only handlers registered for
            // that event, not click handlers.
            this.parent.RaiseOnDblClick(this.parent, _e);
        }

        public virtual void DragStart(string characterID, short button, short shift, 
			short x, short y)
        {
            _AgentEvents_DragStartEvent _e = new _AgentEvents_DragStartEvent(characterID, button, shift, x, y);
            // Drag start and completion go to separate raise methods; no pairing between them is
            // tracked here.
            this.parent.RaiseOnDragStart(this.parent, _e);
        }

        public virtual void DragComplete(string characterID, short button, short shift, 
			short x, short y)
        {
            _AgentEvents_DragCompleteEvent _e = new _AgentEvents_DragCompleteEvent(characterID, button, shift, x, y);
            this.parent.RaiseOnDragComplete(this.parent, _e);
        }

        public virtual void Show(string characterID, short cause)
        {
            _AgentEvents_ShowEvent _e = new _AgentEvents_ShowEvent(characterID, cause);
            // cause is forwarded as the raw short received from the interface call.
            this.parent.RaiseOnShowEvent(this.parent, _e);
        }

        public virtual void Hide(string characterID, short cause)
        {
            _AgentEvents_HideEvent _e = new _AgentEvents_HideEvent(characterID, cause);
            this.parent.RaiseOnHideEvent(this.parent, _e);
        }

        public virtual void RequestStart(object request)
        {
            _AgentEvents_RequestStartEvent _e = new _AgentEvents_RequestStartEvent(request);
            // The request object is forwarded by reference without inspection.
            this.parent.RaiseOnRequestStart(this.parent, _e);
        }

        public virtual void RequestComplete(object request)
        {
            _AgentEvents_RequestCompleteEvent _e = new _AgentEvents_RequestCompleteEvent(request);
            this.parent.RaiseOnRequestComplete(this.parent, _e);
        }

        /// <summary>
        /// This callback carries no data, so a plain EventArgs is created just to satisfy the
        /// (sender, args) convention of the raise method.
        /// </summary>
        public virtual void Restart()
        {
            System.EventArgs _e = new System.EventArgs();
            this.parent.RaiseOnRestart(this.parent, _e);
        }

        public virtual void Shutdown()
        {
            // Like Restart, it has no payload and sends an empty EventArgs.
            System.EventArgs _e = new System.EventArgs();
            this.parent.RaiseOnShutdown(this.parent, _e);
        }

        public virtual void Bookmark(int bookmarkID)
        {
            // One of the few callbacks with no character identifier; only the integer bookmark is
            // forwarded.
            _AgentEvents_BookmarkEvent _e = new _AgentEvents_BookmarkEvent(bookmarkID);
            this.parent.RaiseOnBookmark(this.parent, _e);
        }

        public virtual void Command(object userInput)
        {
            // userInput goes through as object, leaving its interpretation entirely to handlers.
            _AgentEvents_CommandEvent _e = new _AgentEvents_CommandEvent(userInput);
            this.parent.RaiseOnCommand(this.parent, _e);
        }

        public virtual void IdleStart(string characterID)
        {
            _AgentEvents_IdleStartEvent _e = new _AgentEvents_IdleStartEvent(characterID);
            this.parent.RaiseOnIdleStart(this.parent, _e);
        }

        public virtual void IdleComplete(string characterID)
        {
            _AgentEvents_IdleCompleteEvent _e = new _AgentEvents_IdleCompleteEvent(characterID);
            this.parent.RaiseOnIdleComplete(this.parent, _e);
        }

        /// <summary>
        /// Parameter order x, y, cause here matches the MoveEvent constructor, so values are copied
        /// positionally.
        /// </summary>
        public virtual void Move(string characterID, short x, short y, short cause)
        {
            _AgentEvents_MoveEvent _e = new _AgentEvents_MoveEvent(characterID, x, y, cause);
            this.parent.RaiseOnMoveEvent(this.parent, _e);
        }

        public virtual void Size(string characterID, short width, short height)
        {
            // Width and height pass through without scaling or bounds checks.
            _AgentEvents_SizeEvent _e = new _AgentEvents_SizeEvent(characterID, width, height);
            this.parent.RaiseOnSizeEvent(this.parent, _e);
        }

        public virtual void BalloonShow(string characterID)
        {
            _AgentEvents_BalloonShowEvent _e = new _AgentEvents_BalloonShowEvent(characterID);
            // BalloonShow and BalloonHide each build their own event type even though both carry
            // only the character identifier.
            this.parent.RaiseOnBalloonShow(this.parent, _e);
        }

        public virtual void BalloonHide(string characterID)
        {
            _AgentEvents_BalloonHideEvent _e = new _AgentEvents_BalloonHideEvent(characterID);
            this.parent.RaiseOnBalloonHide(this.parent, _e);
        }

        public virtual void HelpComplete(string characterID, string name, short cause)
        {
            // Two strings precede the short, and swapping characterID and name would compile, so
            // the order here must match the constructor.
            _AgentEvents_HelpCompleteEvent _e = new _AgentEvents_HelpCompleteEvent(characterID, name, cause);
            this.parent.RaiseOnHelpComplete(this.parent, _e);
        }

        public virtual void ListenStart(string characterID)
        {
            _AgentEvents_ListenStartEvent _e = new _AgentEvents_ListenStartEvent(characterID);
            this.parent.RaiseOnListenStart(this.parent, _e);
        }

        public virtual void ListenComplete(string characterID, short cause)
        {
            // Forwards the identifier and raw cause, as the Show and Hide callbacks do.
            _AgentEvents_ListenCompleteEvent _e = new _AgentEvents_ListenCompleteEvent(characterID, cause);
            this.parent.RaiseOnListenComplete(this.parent, _e);
        }

        public virtual void DefaultCharacterChange(string gUID)
        {
            // The identifier string is forwarded without parsing, matching how the event class
            // stores it.
            _AgentEvents_DefaultCharacterChangeEvent _e = new _AgentEvents_DefaultCharacterChangeEvent(gUID);
            this.parent.RaiseOnDefaultCharacterChange(this.parent, _e);
        }

        /// <summary>
        /// Carries no data, so handlers learn only that something changed and must query the agent
        /// for new values.
        /// </summary>
        public virtual void AgentPropertyChange()
        {
            System.EventArgs _e = new System.EventArgs();
            this.parent.RaiseOnAgentPropertyChange(this.parent, _e);
        }

        public virtual void ActiveClientChange(string characterID, bool active)
        {
            // The character identifier and the boolean are forwarded together, and the handler
            // receives both in the same object.
            _AgentEvents_ActiveClientChangeEvent _e = new _AgentEvents_ActiveClientChangeEvent(characterID, active);
            this.parent.RaiseOnActiveClientChange(this.parent, _e);
        }

        #endregion
    }
}
