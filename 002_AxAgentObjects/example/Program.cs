using System;
using System.Reflection;
using System.Windows.Forms;
using AgentObjects;
using AxAgentObjects;

// Does the host's part for the AxAgent wrapper, on the stand-in of the Agent control.
static class Program
{
    static void Main()
    {
        AxAgent agent = new AxAgent();
        try {
            Console.WriteLine("Connected before attach: " + agent.Connected);
        }
        catch (AxHost.InvalidActiveXStateException e) {
            Console.WriteLine("Connected before attach throws " + e.GetType().Name);
        }

        // On Windows AxHost creates the control and calls AttachInterfaces; Mono has no ActiveX,
        // so hand it the stand-in the same way.
        AgentControlStandIn control = new AgentControlStandIn();
        typeof(AxHost).GetField("instance", BindingFlags.Instance | BindingFlags.NonPublic).SetValue(agent, control);
        typeof(AxAgent).GetMethod("AttachInterfaces", BindingFlags.Instance | BindingFlags.NonPublic).Invoke(agent, null);

        agent.Connected = true;
        agent.RaiseRequestErrors = true;
        Console.WriteLine("Connected: " + agent.Connected + ", RaiseRequestErrors: " + agent.RaiseRequestErrors
            + ", Suspended: " + agent.Suspended);

        agent.ShowDefaultCharacterProperties();
        Console.WriteLine("ShowDefaultCharacterProperties(): x is Missing " + (control.LastX == Type.Missing)
            + ", y is Missing " + (control.LastY == Type.Missing));
        agent.ShowDefaultCharacterProperties((short)10, (short)20);
        Console.WriteLine("ShowDefaultCharacterProperties(10, 20): x " + control.LastX + ", y " + control.LastY);

        agent.Command += (sender, e) => Console.WriteLine("Command: " + e.userInput);
        agent.ClickEvent += (sender, e) => Console.WriteLine("ClickEvent: " + e.characterID + " button " + e.button
            + " shift " + e.shift + " at " + e.x + "," + e.y);
        agent.MoveEvent += (sender, e) => Console.WriteLine("MoveEvent: " + e.characterID + " to " + e.x + "," + e.y
            + " cause " + e.cause + ", sender is the AxAgent: " + (sender == agent));
        agent.Restart += (sender, e) => Console.WriteLine("Restart");

        // The control would deliver its notifications through the sink that CreateSink connects.
        _AgentEvents sink = new AxAgentEventMulticaster(agent);
        sink.Command("open the door");
        sink.Click("char1", 1, 0, 120, 80);
        sink.Move("char1", 300, 200, 2);
        sink.Restart();
        sink.Shutdown();
        Console.WriteLine("Shutdown with no handler: nothing thrown");
    }
}
