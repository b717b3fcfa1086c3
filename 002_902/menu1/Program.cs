/*
 * Starts the Windows Forms message loop with a menu1 window.
 */
namespace _9_02
{
    static class Program
    {
        [System.STAThread]
        static void Main() => System.Windows.Forms.Application.Run(new menu1());
    }
}
