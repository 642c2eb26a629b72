/*
 * Tests for the AxRealAudio control wrapper, run on players created through CreatePlayer. They
 * check that calls and property sets reach the player, that play-state and clip-opened events
 * reach subscribers, that removed handlers and disposed players raise no events, and that calls on
 * an uninitialized control throw InvalidActiveXStateException.
 */
using System.Collections.Generic;
using System.ComponentModel;
using System.Windows.Forms;
using AxRealAudioObjects;
using NUnit.Framework;

[TestFixture]
public class AxRealAudioTests
{
    /// <summary>
    /// The BeginInit/EndInit pair completes the control's initialization; the last test shows that
    /// a player skipping it throws on any call.
    /// </summary>
    static AxRealAudio CreatePlayer()
    {
        var player = new AxRealAudio();
        ((ISupportInitialize)player).BeginInit();
        ((ISupportInitialize)player).EndInit();
        return player;
    }

    [Test]
    public void PlayStateChangeReachesSubscriberAfterSetSourceAndDoPlay()
    {
        var states = new List<int>();
        string opened = null;
        var player = CreatePlayer();
        player.OnPlayStateChange += (sender, e) => states.Add(e.lNewState);
        player.OnClipOpened += (sender, e) => opened = e.url;

        player.SetSource("http://host/clip.rm");
        player.DoPlay();
        player.DoStop();

        // The exact list equality means the three calls together raise exactly two state changes,
        // 3 and then 0.
        Assert.AreEqual(new[] { 3, 0 }, states);
        Assert.AreEqual("http://host/clip.rm", opened);
    }

    [Test]
    public void PropertiesAndMethodsReachThePlayer()
    {
        var player = CreatePlayer();
        player.Source = "http://host/a.rm";
        player.AutoStart = true;

        Assert.AreEqual("http://host/a.rm", player.GetSource());
        Assert.IsTrue(player.GetAutoStart());
        player.DoPlay();
        Assert.AreEqual(3, player.GetPlayState());
    }

    [Test]
    public void RemovedHandlerHearsNothingAndDisposedPlayerSendsNoEvents()
    {
        int heard = 0;
        // Holding the delegate in a variable lets the same instance be removed here and attached
        // again to the second player.
        DRealAudioEvents_OnPlayStateChangeEventHandler handler = (sender, e) => heard++;
        var player = CreatePlayer();
        player.OnPlayStateChange += handler;
        player.OnPlayStateChange -= handler;
        player.DoPlay();
        Assert.AreEqual(0, heard);

        var other = CreatePlayer();
        other.OnPlayStateChange += handler;
        // After Dispose, DoPlay must not throw and the still-attached handler must not run.
        other.Dispose();
        Assert.DoesNotThrow(() => other.DoPlay());
        Assert.AreEqual(0, heard);
    }

    [Test]
    public void CallsBeforeTheControlIsCreatedThrow()
    {
        var player = new AxRealAudio();
        Assert.Throws<AxHost.InvalidActiveXStateException>(() => player.DoPlay());
        Assert.Throws<AxHost.InvalidActiveXStateException>(() => { var s = player.Source; });
    }
}
