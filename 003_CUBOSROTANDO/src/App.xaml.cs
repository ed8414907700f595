/*
 * Entry point: creates the WPF application on an STA thread, sets MainWindow.xaml as the startup
 * window, and runs it.
 */
using System;

namespace CUBOS_ROTANDO
{
    public partial class Application : System.Windows.Application
    {

        public void InitializeComponent()
        {
            StartupUri = new System.Uri("MainWindow.xaml", UriKind.Relative);
        }

        [STAThread]
        public static void Main()
        {
            var app = new CUBOS_ROTANDO.Application();
            app.InitializeComponent();
            app.Run();
        }
    }
}
