using System;
using System.Windows;
using System.Diagnostics;

namespace DragAndDrop
{
    public partial class App : Application
    {

        public App()
        {
			this.Startup += this.Application_Startup;
			this.Exit += this.Application_Exit;
            this.UnhandledException += this.Application_UnhandledException;

            this.InitializeComponent();
        }

        private void Application_Startup(object sender, StartupEventArgs e)
        {
            // The page becomes the application's root visual at startup.
            this.RootVisual = new MainPage();
        }

        private void Application_Exit(object sender, EventArgs e)
        {

        }

        private void Application_UnhandledException(object sender, ApplicationUnhandledExceptionEventArgs e)
        {
            // If the app is running outside of the debugger then report the exception using
            // the browser's exception mechanism. On IE this will display it a yellow alert 
            // icon in the status bar and Firefox will display a script error.
            if (!Debugger.IsAttached)
            {

                // NOTE: This will allow the application to continue running after an exception has been thrown
                // but not handled. 
                // For production applications this error handling should be replaced with something that will 
                // report the error to the website and stop the application.
                e.Handled = true;
                // Reporting is deferred to a later dispatcher pass, so this handler returns first
                // with Handled already set.
                Deployment.Current.Dispatcher.BeginInvoke(delegate() { ReportErrorToDOM(e); });

            }
        }

        private void ReportErrorToDOM(ApplicationUnhandledExceptionEventArgs e)
        {
            try
            {
                string errorMsg = e.ExceptionObject.Message + e.ExceptionObject.StackTrace;
                // Quotes become apostrophes and each CRLF becomes a backslash followed by n, so
                // the message stays inside the JavaScript string literal. For example, a two-line
                // stack trace becomes one line.
                errorMsg = errorMsg.Replace('"', '\'').Replace("\r\n", "\\n");

                // Eval throws a script error so the browser reports it. Any failure while
                // reporting is swallowed, so this method raises nothing itself.
                System.Windows.Browser.HtmlPage.Window.Eval("throw new Error(\"Unhandled Error in Silverlight Application " + errorMsg + "\");");
            }
            catch (Exception)
            {
            }
        }
    }
}
