// Stand-in for the media player control (CLSID CFCDAA03-8BE4-11CF-B84B-0020AFBBCCFA), a device that
// is not on these machines. It keeps what is set, tracks the play state from the Do* commands,
// raises the matching events to the connected sink and prints each command on standard output.
using System;
using System.Collections.Generic;
using System.IO;
using System.Runtime.Remoting.Messaging;
using System.Runtime.Remoting.Proxies;
using RealAudioObjects;

namespace Stubs
{
    /// <summary>
    /// Stands in for the player object behind a transparent proxy. Invoke answers getters with
    /// stored values or the tracked play state and stores setter arguments. It turns DoPlay,
    /// DoPlayPause, DoPause and DoStop into state changes sent to the advised sinks.
    /// </summary>
    public class RealAudioPlayer : RealProxy, IEventSource
    {
        const int Stopped = 0, Playing = 3, Paused = 4;

        readonly Dictionary<string, object> values = new Dictionary<string, object>();
        readonly List<DRealAudioEvents> sinks = new List<DRealAudioEvents>();
        int playState = Stopped;

        RealAudioPlayer() : base(typeof(IRealAudio)) { }

        public static object Create()
        {
            return new RealAudioPlayer().GetTransparentProxy();
        }

        public void Advise(object sink) { sinks.Add((DRealAudioEvents)sink); }

        public void Unadvise(object sink) { sinks.Remove((DRealAudioEvents)sink); }

        public override IMessage Invoke(IMessage msg)
        {
            var call = (IMethodCallMessage)msg;
            string name = call.MethodName;
            Type returns = ((System.Reflection.MethodInfo)call.MethodBase).ReturnType;
            object result = returns == typeof(void) ? null : (returns.IsValueType ? Activator.CreateInstance(returns) : null);
            if (name.StartsWith("get_") || (name.StartsWith("Get") && call.ArgCount == 0))
            {
                string key = Key(name);
                if (key == "PlayState") result = playState;
                else if (values.ContainsKey(key)) result = values[key];
            }
            else
            {
                // Unlike the real control, no media is opened or played here; each call that is
                // not a getter is only printed.
                Console.WriteLine(call.ArgCount == 0 ? name : name + " " + string.Join(" ", call.Args));
                if (name.StartsWith("set_") || (name.StartsWith("Set") && call.ArgCount == 1))
                    values[Key(name)] = call.Args[0];
                else if (name == "DoPlay") Play();
                else if (name == "DoPlayPause") { if (playState == Playing) ChangeState(Paused); else Play(); }
                else if (name == "DoPause") ChangeState(Paused);
                else if (name == "DoStop") ChangeState(Stopped);
            }
            return new ReturnMessage(result, null, 0, call.LogicalCallContext, call);
        }

        /// <summary>What a Get/Set pair and its property accessors share: GetSource, get_Source: Source.</summary>
        static string Key(string name)
        {
            return name.Substring(name[3] == '_' ? 4 : 3);
        }

        void Play()
        {
            if (playState == Stopped && values.ContainsKey("Source"))
            {
                string url = (string)values["Source"];
                foreach (var sink in sinks.ToArray()) sink.OnClipOpened(Path.GetFileName(url), url);
            }
            ChangeState(Playing);
        }

        void ChangeState(int state)
        {
            int old = playState;
            playState = state;
            if (old == state) return;
            foreach (var sink in sinks.ToArray())
            {
                sink.OnStateChange(old, state);
                sink.OnPlayStateChange(state);
            }
        }
    }
}
