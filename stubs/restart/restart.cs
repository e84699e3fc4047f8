// Stand-in for restart.exe, which pr_restart_now starts as "restart.exe <pid> "<program>"": waits for that process to end, then starts the program again.
using System.Diagnostics;

static class Restart
{
    static void Main(string[] args)
    {
        try { Process.GetProcessById(int.Parse(args[0])).WaitForExit(); }
        catch (System.ArgumentException) { }
        Process.Start(args[1]);
    }
}
