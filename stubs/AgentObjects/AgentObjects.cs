// Stand-in for the interop assembly of the Agent ActiveX control (namespace AgentObjects).
// The real control is a COM server that can't be had here, and there is no COM under Mono.
// It holds only what AxAgent.cs and AxAgentEvents.cs use, and one plain control that keeps
// what it is given, so that the wrapper's code can run.
using System.Runtime.InteropServices;

namespace AgentObjects
{
    public interface IAgentCtlCharacters { }

    public interface IAgentCtlAudioObjectEx { }

    public interface IAgentCtlSpeechInput { }

    public interface IAgentCtlPropertySheet { }

    public interface IAgentCtlCommandsWindow { }

    public interface IAgentCtlEx
    {
        IAgentCtlCharacters Characters { get; }
        IAgentCtlAudioObjectEx AudioOutput { get; }
        IAgentCtlSpeechInput SpeechInput { get; }
        IAgentCtlPropertySheet PropertySheet { get; }
        IAgentCtlCommandsWindow CommandsWindow { get; }
        bool Connected { get; set; }
        bool Suspended { get; }
        bool RaiseRequestErrors { get; set; }
        void ShowDefaultCharacterProperties([Optional] object x, [Optional] object y);
    }

    public interface _AgentEvents
    {
        void ActivateInput(string characterID);
        void DeactivateInput(string characterID);
        void Click(string characterID, short button, short shift, short x, short y);
        void DblClick(string characterID, short button, short shift, short x, short y);
        void DragStart(string characterID, short button, short shift, short x, short y);
        void DragComplete(string characterID, short button, short shift, short x, short y);
        void Show(string characterID, short cause);
        void Hide(string characterID, short cause);
        void RequestStart(object request);
        void RequestComplete(object request);
        void Restart();
        void Shutdown();
        void Bookmark(int bookmarkID);
        void Command(object userInput);
        void IdleStart(string characterID);
        void IdleComplete(string characterID);
        void Move(string characterID, short x, short y, short cause);
        void Size(string characterID, short width, short height);
        void BalloonShow(string characterID);
        void BalloonHide(string characterID);
        void HelpComplete(string characterID, string name, short cause);
        void ListenStart(string characterID);
        void ListenComplete(string characterID, short cause);
        void DefaultCharacterChange(string gUID);
        void AgentPropertyChange();
        void ActiveClientChange(string characterID, bool active);
    }

    /// <summary>
    /// Plain stand-in of the control: Connected and RaiseRequestErrors keep what is set,
    /// it is never suspended, and ShowDefaultCharacterProperties keeps the x and y it was given.
    /// </summary>
    public class AgentControlStandIn : IAgentCtlEx
    {
        private class SubObject : IAgentCtlCharacters, IAgentCtlAudioObjectEx, IAgentCtlSpeechInput,
            IAgentCtlPropertySheet, IAgentCtlCommandsWindow { }

        private readonly IAgentCtlCharacters characters = new SubObject();
        private readonly IAgentCtlAudioObjectEx audioOutput = new SubObject();
        private readonly IAgentCtlSpeechInput speechInput = new SubObject();
        private readonly IAgentCtlPropertySheet propertySheet = new SubObject();
        private readonly IAgentCtlCommandsWindow commandsWindow = new SubObject();

        public IAgentCtlCharacters Characters { get { return characters; } }
        public IAgentCtlAudioObjectEx AudioOutput { get { return audioOutput; } }
        public IAgentCtlSpeechInput SpeechInput { get { return speechInput; } }
        public IAgentCtlPropertySheet PropertySheet { get { return propertySheet; } }
        public IAgentCtlCommandsWindow CommandsWindow { get { return commandsWindow; } }
        public bool Connected { get; set; }
        public bool Suspended { get { return false; } }
        public bool RaiseRequestErrors { get; set; }

        public object LastX { get; private set; }
        public object LastY { get; private set; }

        public void ShowDefaultCharacterProperties([Optional] object x, [Optional] object y)
        {
            LastX = x;
            LastY = y;
        }
    }
}
