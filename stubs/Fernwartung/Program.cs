// Stand-in for the remote support program that the main window's "Fernwartung Starten" starts:
// the real one connects a support technician and can't be had here, so this only says so.
using System.Windows.Forms;

static class Program
{
    static void Main()
    {
        MessageBox.Show("Die Fernwartung steht auf diesem System nicht zur Verfügung.", "GARRIBEX Fernwartung");
    }
}
