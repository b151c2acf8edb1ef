using System;
using System.Configuration;
using System.Diagnostics;
using System.Linq;
using System.Reflection;
using System.Runtime.ExceptionServices;
using System.Threading;
using System.Windows.Forms;
using Xunit;

namespace dalsavo.Tests
{
    /// <summary>
    /// Shared by the test files: MainForm created and shown as Program does it, message pumping,
    /// reflection on private members, and settings back at their defaults.
    /// </summary>
    internal static class Harness
    {
        private const BindingFlags Any = BindingFlags.Instance | BindingFlags.Static | BindingFlags.Public | BindingFlags.NonPublic;

        /// <summary>
        /// Properties.Settings.Default (the class is internal to the program).
        /// </summary>
        public static ApplicationSettingsBase Settings
        {
            get { return (ApplicationSettingsBase)typeof(MainForm).Assembly.GetType("dalsavo.Properties.Settings").GetProperty("Default", Any).GetValue(null, null); }
        }

        /// <summary>
        /// Every setting back at its default, on disk too: settings persist between runs. (Mono's
        /// Settings.Reset() does not reach the file, so each default is written and saved.)
        /// </summary>
        public static void ResetSettings()
        {
            ApplicationSettingsBase settings = Settings;
            foreach (SettingsProperty property in settings.Properties)
            {
                settings[property.Name] = new SettingsPropertyValue(property).PropertyValue;
            }
            settings.Save();
            settings.Reload();
        }

        /// <summary>
        /// Fresh settings (unless told otherwise), then MainForm as Program.Main creates it, shown
        /// and given time to draw. Dispose it with Close.
        /// </summary>
        public static MainForm Start(bool resetSettings = true)
        {
            if (resetSettings)
            {
                ResetSettings();
            }
            // Forms an earlier test left open would otherwise take part in this one (PowerBtn's
            // Application.Exit closes every open form).
            foreach (Form left in new System.Collections.Generic.List<Form>(Application.OpenForms.Cast<Form>()))
            {
                left.Dispose();
            }
            MainForm form = new MainForm();
            form.Show();
            Pump();
            return form;
        }

        /// <summary>
        /// Closes the form the way the user does (FormClosing runs and saves) and disposes it.
        /// </summary>
        public static void Close(Form form)
        {
            if (!form.IsDisposed)
            {
                form.Close();
                form.Dispose();
            }
            Pump();
        }

        /// <summary>
        /// Handles pending window messages for about ms milliseconds.
        /// </summary>
        public static void Pump(int ms = 50)
        {
            Stopwatch sw = Stopwatch.StartNew();
            do
            {
                Application.DoEvents();
                Thread.Sleep(5);
            } while (sw.ElapsedMilliseconds < ms);
        }

        /// <summary>
        /// Pumps messages until the condition holds; false after the timeout.
        /// </summary>
        public static bool PumpUntil(Func<bool> condition, int timeoutMs = 5000)
        {
            Stopwatch sw = Stopwatch.StartNew();
            while (!condition())
            {
                if (sw.ElapsedMilliseconds > timeoutMs)
                {
                    return false;
                }
                Application.DoEvents();
                Thread.Sleep(5);
            }
            return true;
        }

        /// <summary>
        /// Calls a (private) method by name; among overloads, the one taking args.Length
        /// parameters. Exceptions come out unwrapped.
        /// </summary>
        public static object Call(object target, string method, params object[] args)
        {
            Type type = target as Type ?? target.GetType();
            foreach (MethodInfo m in type.GetMethods(Any))
            {
                if (m.Name == method && m.GetParameters().Length == args.Length)
                {
                    try
                    {
                        return m.Invoke(target is Type ? null : target, args);
                    }
                    catch (TargetInvocationException e)
                    {
                        System.Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(e.InnerException).Throw();
                    }
                }
            }
            throw new MissingMethodException(type.Name, method);
        }

        /// <summary>
        /// Reads a (private) field; target may be a Type for a static field.
        /// </summary>
        public static T Get<T>(object target, string field)
        {
            Type type = target as Type ?? target.GetType();
            return (T)FindField(type, field).GetValue(target is Type ? null : target);
        }

        public static void Set(object target, string field, object value)
        {
            Type type = target as Type ?? target.GetType();
            FindField(type, field).SetValue(target is Type ? null : target, value);
        }

        private static FieldInfo FindField(Type type, string field)
        {
            for (Type t = type; t != null; t = t.BaseType)
            {
                FieldInfo f = t.GetField(field, Any);
                if (f != null)
                {
                    return f;
                }
            }
            throw new MissingFieldException(type.Name, field);
        }

        /// <summary>
        /// Closes the next message box shown within 5 s and keeps its text. Under Mono a message
        /// box is a modal form of its own, so a timer running in its loop finds and closes it.
        /// </summary>
        public static Func<string> CloseNextBox()
        {
            string text = null;
            int ticks = 0;
            System.Windows.Forms.Timer timer = new System.Windows.Forms.Timer();
            timer.Interval = 50;
            timer.Tick += (s, e) =>
            {
                if (++ticks > 100)
                {
                    timer.Dispose();
                }
                foreach (Form box in Application.OpenForms.Cast<Form>().ToList())
                {
                    if (box.Modal && box.GetType().Name == "MessageBoxForm")
                    {
                        text = (string)box.GetType().GetField("msgbox_text", BindingFlags.Instance | BindingFlags.NonPublic).GetValue(box);
                        timer.Dispose();
                        box.Close();
                    }
                }
            };
            timer.Start();
            return () => text;
        }

        /// <summary>
        /// A key going down (or up) in one of the program's windows, handed on as the message loop
        /// does: through the message filters, then to the window.
        /// </summary>
        public static void Key(Control window, Keys key, bool down)
        {
            Message m = Message.Create(window.Handle, down ? 0x100 : 0x101, (IntPtr)(int)key, IntPtr.Zero);
            if (!Application.FilterMessage(ref m))
            {
                Call(window, "WndProc", m);
            }
        }

        /// <summary>
        /// Calls open, which shows a modal T; once T is shown, drive gets it. Fails if T never
        /// showed.
        /// </summary>
        public static void WithDialog<T>(Action open, Action<T> drive) where T : Form
        {
            Exception failure = null;
            bool shown = false;
            System.Windows.Forms.Timer timer = new System.Windows.Forms.Timer();
            timer.Interval = 50;
            timer.Tick += delegate
            {
                T dlg = Application.OpenForms.OfType<T>().FirstOrDefault();
                if (dlg == null || !dlg.Visible)
                    return;
                timer.Stop();
                shown = true;
                try
                {
                    drive(dlg);
                }
                catch (Exception e)
                {
                    failure = e;
                }
                // A dialog the drive left open because it failed is cancelled, so that the test ends.
                if (failure != null && dlg.DialogResult == DialogResult.None)
                    dlg.DialogResult = DialogResult.Cancel;
            };
            timer.Start();
            try
            {
                open();
            }
            finally
            {
                timer.Stop();
                timer.Dispose();
            }
            if (failure != null)
                ExceptionDispatchInfo.Capture(failure).Throw();
            Assert.True(shown, typeof(T).Name + " was not shown");
        }
    }
}
