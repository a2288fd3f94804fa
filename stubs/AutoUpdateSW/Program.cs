// Stand-in for AutoUpdateSW.exe, the maker's updater that HD48TCAL's FormDownload unzips from
// Update.zip and starts (the real one is not rebuilt). It only records that it was started:
// it appends "yyyy-MM-dd HH:mm:ss<TAB>arguments" to AutoUpdateSW.log beside itself, and exits 0.
using System;
using System.IO;
using System.Reflection;

static class AutoUpdateSW
{
    static int Main(string[] args)
    {
        // Started as StartupPath & "\AutoUpdateSW.exe", Mono keeps the backslash in the path, so
        // AppDomain's BaseDirectory is one folder too high; read the folder from the path instead.
        string exe = Assembly.GetEntryAssembly().Location;
        if (Path.DirectorySeparatorChar == '/') exe = exe.Replace('\\', '/');
        string log = Path.Combine(Path.GetDirectoryName(Path.GetFullPath(exe)), "AutoUpdateSW.log");
        File.AppendAllText(log, DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss") + "\t" + string.Join(" ", args) + Environment.NewLine);
        return 0;
    }
}
