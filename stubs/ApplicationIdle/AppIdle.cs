// Stands in for the ApplicationIdle component (no registry serves it): it watches the application's
// keyboard and mouse messages and raises IdleTimeReached once IdleTime has passed without any.
using System;
using System.ComponentModel;
using System.Windows.Forms;

namespace ApplicationIdle.Controls
{
  public class AppIdle : Component, IMessageFilter
  {
    readonly Timer _timer = new Timer { Interval = 1000 };
    DateTime _lastInput = DateTime.Now;
    bool _reached, _filtering;

    public AppIdle()
    {
      IdleTime = TimeSpan.FromMinutes(5);
      _timer.Tick += delegate { Check(); };
    }

    /// <summary>How long the application may stay without input before IdleTimeReached.</summary>
    public TimeSpan IdleTime { get; set; }

    public event EventHandler IdleTimeReached;

    public void Start()
    {
      _lastInput = DateTime.Now;
      _reached = false;
      if (!_filtering) { Application.AddMessageFilter(this); _filtering = true; }
      _timer.Interval = (int)Math.Max(100, Math.Min(1000, IdleTime.TotalMilliseconds / 4));
      _timer.Start();
    }

    public void Stop()
    {
      _timer.Stop();
      if (_filtering) { Application.RemoveMessageFilter(this); _filtering = false; }
    }

    void Check()
    {
      if (!_reached && DateTime.Now - _lastInput >= IdleTime)
      {
        _reached = true;
        EventHandler h = IdleTimeReached;
        if (h != null) h(this, EventArgs.Empty);
      }
    }

    public bool PreFilterMessage(ref Message m)
    {
      // WM_KEYDOWN..WM_SYSKEYUP, WM_MOUSEMOVE..WM_MOUSEWHEEL: any input starts the wait again.
      if ((m.Msg >= 0x100 && m.Msg <= 0x109) || (m.Msg >= 0x200 && m.Msg <= 0x20E))
      {
        _lastInput = DateTime.Now;
        _reached = false;
      }
      return false;
    }

    protected override void Dispose(bool disposing)
    {
      if (disposing) { Stop(); _timer.Dispose(); }
      base.Dispose(disposing);
    }
  }
}
