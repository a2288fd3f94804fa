// Stand-in for the transmitter (the device: HD48.., HD49.., HD48S.. humidity/temperature
// transmitters). It answers on the device end of a virtual null-modem cable made by socat
// (see stubs/transmitter.sh), keeps the state the commands set, and prints each line it receives.
//
// Usage: mono Transmitter.exe DEVICE_PTY [MODEL]     (MODEL defaults to HD48S17___)
// stdout: each received line as it came (without the CR), one per line, flushed.
// stderr: a start banner and "LINE -> ANSWER" for each line.
//
// Protocol: ASCII, 115200 8N1. A command is one line ending in CR (a LF is
// ignored); every command gets one line ending in CR: OK, ERR (unknown or malformed), or data.
//   GI                  -> the 10-character model code
//   G0                  -> model;SN;FW version;FW date;factory cal date;user cal date;C|F;
//                          display 0-4;Modbus address;baud index;parity index;wait index
//   CAL START           -> OK
//   T2<model>           -> OK, sets the model (padded with '_' / cut to 10 characters)
//   T1Do35<SN>          -> OK, sets the serial number
//   U0 / U1             -> OK, unit C / F
//   U3..U7              -> OK, display mode 0..4
//   MA nnn, MB n, MP n, MW n -> OK, Modbus address / baud index / parity index / wait index
//   GN<8 hex digits>    -> OK, serial number (kept as its decimal value)
//   O1..O7 [ ]yyMMddHHmmss -> OK, calibration point; sets the user calibration date
//   O8, O9, OA, OB + 4 hex -> OK, temperature / dew point at 4 mA and 20 mA (tenths of degC,
//                          16-bit two's complement)
//   GFt4, GFt20, GFr4, GFr20, FD, FE, FF, FG -> OK
//   anything else       -> ERR
using System;
using System.Globalization;
using System.IO;
using System.Text;

static class Transmitter
{
    static string model = "HD48S17___", serial = "12345678", fwVersion = "1.00", fwDate = "2024/01/15";
    static string factoryCal = "2024/01/20", userCal = "2024/01/20";
    static bool fahrenheit;
    static int display, address = 1, baud = 1, parity, wait;
    static readonly short[] analog = new short[4];   // O8, O9, OA, OB
    static readonly bool[] calPoint = new bool[8];    // O1..O7 taken

    static int Main(string[] args)
    {
        if (args.Length < 1) { Console.Error.WriteLine("usage: Transmitter.exe DEVICE_PTY [MODEL]"); return 2; }
        if (args.Length > 1) model = Model(args[1]);
        using (var input = new FileStream(args[0], FileMode.Open, FileAccess.Read, FileShare.ReadWrite, 1))
        using (var output = new FileStream(args[0], FileMode.Open, FileAccess.Write, FileShare.ReadWrite, 1))
        {
            Console.Error.WriteLine("transmitter " + model + " on " + args[0]);
            var line = new StringBuilder();
            var buf = new byte[256];
            while (true)
            {
                int n = input.Read(buf, 0, buf.Length);
                if (n <= 0) { System.Threading.Thread.Sleep(20); continue; }
                for (int i = 0; i < n; i++)
                {
                    char c = (char)buf[i];
                    if (c == '\n') continue;
                    if (c != '\r') { line.Append(c); continue; }
                    string cmd = line.ToString();
                    line.Clear();
                    if (cmd.Trim().Length == 0) continue;
                    string answer = Answer(cmd);
                    Console.WriteLine(cmd);
                    Console.Out.Flush();
                    Console.Error.WriteLine(cmd + " -> " + answer);
                    byte[] a = Encoding.ASCII.GetBytes(answer + "\r");
                    output.Write(a, 0, a.Length);
                    output.Flush();
                }
            }
        }
    }

    static string Model(string m) => (m.Trim() + "__________").Substring(0, 10);

    internal static string Answer(string cmd)
    {
        cmd = cmd.Trim();
        switch (cmd)
        {
            case "GI": return model;
            case "G0":
                return string.Join(";", model, serial, fwVersion, fwDate, factoryCal, userCal, fahrenheit ? "F" : "C",
                    display.ToString(), address.ToString(), baud.ToString(), parity.ToString(), wait.ToString());
            case "CAL START": case "GFt4": case "GFt20": case "GFr4": case "GFr20":
            case "FD": case "FE": case "FF": case "FG":
                return "OK";
            case "U0": fahrenheit = false; return "OK";
            case "U1": fahrenheit = true; return "OK";
            case "U3": case "U4": case "U5": case "U6": case "U7":
                display = cmd[1] - '3'; return "OK";
        }
        if (cmd.StartsWith("T2") && cmd.Length > 2) { model = Model(cmd.Substring(2)); return "OK"; }
        if (cmd.StartsWith("T1Do35") && cmd.Length > 6) { serial = cmd.Substring(6).Trim(); return "OK"; }
        if (cmd.Length > 2 && cmd[0] == 'M' && "ABPW".IndexOf(cmd[1]) >= 0)
        {
            if (!int.TryParse(cmd.Substring(2).Trim(), NumberStyles.None, CultureInfo.InvariantCulture, out int v)) return "ERR";
            switch (cmd[1])
            {
                case 'A': if (v < 1 || v > 247) return "ERR"; address = v; break;
                case 'B': baud = v; break;
                case 'P': parity = v; break;
                case 'W': wait = v; break;
            }
            return "OK";
        }
        if (cmd.StartsWith("GN") && cmd.Length == 10
            && uint.TryParse(cmd.Substring(2), NumberStyles.AllowHexSpecifier, CultureInfo.InvariantCulture, out uint sn))
        { serial = sn.ToString(CultureInfo.InvariantCulture); return "OK"; }
        if (cmd.Length >= 2 && cmd[0] == 'O')
        {
            int point = "0123456789AB".IndexOf(cmd[1]);
            string data = cmd.Substring(2).Trim();
            if (point >= 1 && point <= 7 && DateTime.TryParseExact(data, "yyMMddHHmmss", CultureInfo.InvariantCulture, DateTimeStyles.None, out DateTime when))
            { calPoint[point] = true; userCal = when.ToString("yyyy/MM/dd", CultureInfo.InvariantCulture); return "OK"; }
            if (point >= 8 && data.Length == 4
                && ushort.TryParse(data, NumberStyles.AllowHexSpecifier, CultureInfo.InvariantCulture, out ushort raw))
            { analog[point - 8] = unchecked((short)raw); return "OK"; }
        }
        return "ERR";
    }
}
