/*
 * These tests drive AxAgent, an AxHost subclass, without a real ActiveX host. Attach writes the
 * control object into AxHost's private "instance" field and then invokes AxAgent's non-public
 * AttachInterfaces, the two steps a host performs after creating the control. Attached wraps a
 * fresh AgentControlStandIn, so assertions can read what reached the control. The event tests call
 * an AxAgentEventMulticaster through its _AgentEvents interface, and each call is expected to
 * raise the matching AxAgent event with the wrapper as sender.
 */
using System;
using System.Collections.Generic;
using System.Reflection;
using System.Windows.Forms;
using AgentObjects;
using AxAgentObjects;
using Xunit;

public class AxAgentTests
{
    // What the host does on Windows: AxHost's GetOcx() returns its private field "instance",
    // and AttachInterfaces reads it.
    static void Attach(AxAgent agent, object control)
    {
        // The order matters: AttachInterfaces reads the field, so the field must hold the control
        // before the method runs.
        typeof(AxHost).GetField("instance", BindingFlags.Instance | BindingFlags.NonPublic).SetValue(agent, control);
        typeof(AxAgent).GetMethod("AttachInterfaces", BindingFlags.Instance | BindingFlags.NonPublic).Invoke(agent, null);
    }

    /// <summary>
    /// The control comes back through the out parameter so tests can compare the wrapper's results
    /// with the object it wraps.
    /// </summary>
    static AxAgent Attached(out AgentControlStandIn control)
    {
        AxAgent agent = new AxAgent();
        control = new AgentControlStandIn();
        Attach(agent, control);
        return agent;
    }

    [Fact]
    public void CreatesTheControlWithItsClsid()
    {
        AxAgent agent = new AxAgent();
        // The CLSID is compared as exact text, so the attribute must use this lowercase, braced
        // form.
        AxHost.ClsidAttribute clsid = (AxHost.ClsidAttribute)Attribute.GetCustomAttribute(typeof(AxAgent), typeof(AxHost.ClsidAttribute));
        Assert.Equal("{d45fd31b-5c6e-11d1-9ec1-00c04fd7081f}", clsid.Value);
        Assert.IsAssignableFrom<AxHost>(agent);
    }

    [Fact]
    public void EveryMemberThrowsBeforeAControlIsAttached()
    {
        AxAgent agent = new AxAgent();
        // Each lambda touches one member, and the discarded local makes the getter actually run.
        var calls = new List<Action> {
            () => { var v = agent.Characters; }, () => { var v = agent.AudioOutput; },
            () => { var v = agent.SpeechInput; }, () => { var v = agent.PropertySheet; },
            () => { var v = agent.CommandsWindow; }, () => { var v = agent.Suspended; },
            () => { var v = agent.Connected; }, () => agent.Connected = true,
            () => { var v = agent.RaiseRequestErrors; }, () => agent.RaiseRequestErrors = true,
            () => agent.ShowDefaultCharacterProperties(), () => agent.ShowDefaultCharacterProperties(1, 2),
        };
        // Each member is asserted on its own, so any single member that does not throw fails the
        // test.
        foreach (Action call in calls) {
            Assert.Throws<AxHost.InvalidActiveXStateException>(call);
        }
    }

    [Fact]
    public void AttachingAnObjectThatIsNotTheControlLeavesItDetached()
    {
        AxAgent agent = new AxAgent();
        // The test expects that an object without IAgentCtlEx leaves the wrapper behaving as if
        // nothing were attached.
        Attach(agent, new object());
        Assert.Throws<AxHost.InvalidActiveXStateException>(() => agent.Connected);
    }

    [Fact]
    public void PropertiesPassThroughToTheAttachedControl()
    {
        AgentControlStandIn control;
        AxAgent agent = Attached(out control);
        // Assert.Same checks reference identity, so the wrapper must hand back the control's own
        // sub-objects.
        Assert.Same(control.Characters, agent.Characters);
        Assert.Same(control.AudioOutput, agent.AudioOutput);
        Assert.Same(control.SpeechInput, agent.SpeechInput);
        Assert.Same(control.PropertySheet, agent.PropertySheet);
        Assert.Same(control.CommandsWindow, agent.CommandsWindow);
        Assert.False(agent.Suspended);
        agent.Connected = true;
        agent.RaiseRequestErrors = true;
        Assert.True(control.Connected && control.RaiseRequestErrors);
        // Changing the control directly and then reading through the wrapper shows that the
        // wrapper does not cache Connected.
        control.Connected = false;
        Assert.False(agent.Connected);
        Assert.True(agent.RaiseRequestErrors);
    }

    [Fact]
    public void ShowDefaultCharacterPropertiesPassesMissingOrTheGivenArguments()
    {
        AgentControlStandIn control;
        AxAgent agent = Attached(out control);
        // With no arguments, both parameters arrive at the control as Type.Missing, the COM marker
        // for an omitted optional argument.
        agent.ShowDefaultCharacterProperties();
        Assert.Same(Type.Missing, control.LastX);
        Assert.Same(Type.Missing, control.LastY);
        // An explicit null reaches the control as null rather than Missing, so the wrapper keeps
        // "not given" apart from "given as null".
        agent.ShowDefaultCharacterProperties((short)10, null);
        Assert.Equal((short)10, control.LastX);
        Assert.Null(control.LastY);
    }

    [Fact]
    public void EachNotificationRaisesItsEventWithTheAxAgentAsSender()
    {
        // No control is attached here, because raising events needs only the wrapper and its
        // multicaster.
        AxAgent agent = new AxAgent();
        var seen = new List<string>();
        // Every handler checks that the sender is the AxAgent, then records "name:args". The
        // string concatenation turns Click("c",1,2,3,4) into "c1234" and
        // ActiveClientChange("t",true) into "tTrue".
        Action<string, object, string> log = (name, sender, args) => {
            Assert.Same(agent, sender);
            seen.Add(name + ":" + args);
        };
        agent.ActivateInput += (s, e) => log("ActivateInput", s, e.characterID);
        agent.DeactivateInput += (s, e) => log("DeactivateInput", s, e.characterID);
        agent.ClickEvent += (s, e) => log("Click", s, e.characterID + e.button + e.shift + e.x + e.y);
        agent.DblClick += (s, e) => log("DblClick", s, e.characterID + e.button + e.shift + e.x + e.y);
        agent.DragStart += (s, e) => log("DragStart", s, e.characterID + e.button + e.shift + e.x + e.y);
        agent.DragComplete += (s, e) => log("DragComplete", s, e.characterID + e.button + e.shift + e.x + e.y);
        agent.ShowEvent += (s, e) => log("Show", s, e.characterID + e.cause);
        agent.HideEvent += (s, e) => log("Hide", s, e.characterID + e.cause);
        // request is an object, so ToString turns "r1" back into its text.
        agent.RequestStart += (s, e) => log("RequestStart", s, e.request.ToString());
        agent.RequestComplete += (s, e) => log("RequestComplete", s, e.request.ToString());
        agent.Restart += (s, e) => log("Restart", s, "");
        agent.Shutdown += (s, e) => log("Shutdown", s, "");
        agent.Bookmark += (s, e) => log("Bookmark", s, e.bookmarkID.ToString());
        agent.Command += (s, e) => log("Command", s, e.userInput.ToString());
        agent.IdleStart += (s, e) => log("IdleStart", s, e.characterID);
        agent.IdleComplete += (s, e) => log("IdleComplete", s, e.characterID);
        agent.MoveEvent += (s, e) => log("Move", s, e.characterID + e.x + e.y + e.cause);
        agent.SizeEvent += (s, e) => log("Size", s, e.characterID + e.width + e.height);
        agent.BalloonShow += (s, e) => log("BalloonShow", s, e.characterID);
        agent.BalloonHide += (s, e) => log("BalloonHide", s, e.characterID);
        agent.HelpComplete += (s, e) => log("HelpComplete", s, e.characterID + e.name + e.cause);
        agent.ListenStart += (s, e) => log("ListenStart", s, e.characterID);
        agent.ListenComplete += (s, e) => log("ListenComplete", s, e.characterID + e.cause);
        agent.DefaultCharacterChange += (s, e) => log("DefaultCharacterChange", s, e.gUID);
        agent.AgentPropertyChange += (s, e) => log("AgentPropertyChange", s, "");
        agent.ActiveClientChange += (s, e) => log("ActiveClientChange", s, e.characterID + e.active);

        _AgentEvents sink = new AxAgentEventMulticaster(agent);
        sink.ActivateInput("a"); sink.DeactivateInput("b");
        sink.Click("c", 1, 2, 3, 4); sink.DblClick("d", 1, 2, 3, 4);
        sink.DragStart("e", 1, 2, 3, 4); sink.DragComplete("f", 1, 2, 3, 4);
        sink.Show("g", 5); sink.Hide("h", 6);
        sink.RequestStart("r1"); sink.RequestComplete("r2");
        sink.Restart(); sink.Shutdown();
        sink.Bookmark(7); sink.Command("go");
        sink.IdleStart("i"); sink.IdleComplete("j");
        sink.Move("k", 1, 2, 3); sink.Size("l", 8, 9);
        sink.BalloonShow("m"); sink.BalloonHide("n");
        sink.HelpComplete("o", "p", 4); sink.ListenStart("q"); sink.ListenComplete("s", 5);
        sink.DefaultCharacterChange("{guid}"); sink.AgentPropertyChange(); sink.ActiveClientChange("t", true);

        // Comparing the whole sequence shows that each notification raised exactly one event,
        // synchronously and in call order.
        Assert.Equal(new[] {
            "ActivateInput:a", "DeactivateInput:b", "Click:c1234", "DblClick:d1234", "DragStart:e1234",
            "DragComplete:f1234", "Show:g5", "Hide:h6", "RequestStart:r1", "RequestComplete:r2", "Restart:",
            "Shutdown:", "Bookmark:7", "Command:go", "IdleStart:i", "IdleComplete:j", "Move:k123", "Size:l89",
            "BalloonShow:m", "BalloonHide:n", "HelpComplete:op4", "ListenStart:q", "ListenComplete:s5",
            "DefaultCharacterChange:{guid}", "AgentPropertyChange:", "ActiveClientChange:tTrue" }, seen);
    }

    [Fact]
    public void NotificationsWithNoHandlerThrowNothing()
    {
        // No handlers are subscribed, so each notification must skip raising, including Command
        // with a null userInput.
        _AgentEvents sink = new AxAgentEventMulticaster(new AxAgent());
        sink.Click("c", 1, 2, 3, 4);
        sink.Restart();
        sink.Command(null);
    }

    [Fact]
    public void DetachSinkWithoutAConnectionSwallowsTheFailure()
    {
        AxAgent agent = new AxAgent();
        // MethodInfo.Invoke wraps any exception in TargetInvocationException, so this passes only
        // if DetachSink lets no failure escape when there was never a connection.
        typeof(AxAgent).GetMethod("DetachSink", BindingFlags.Instance | BindingFlags.NonPublic).Invoke(agent, null);
    }
}
