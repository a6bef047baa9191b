/*
 * Deletes top-level .log files not written for more than three days and strips expired lines from
 * the log currently in use. Every file operation swallows its exceptions, so cleanup never
 * interrupts the caller.
 */
using System.Text;

namespace GalteLin.Core;

public static class LogRetentionPolicy
{
    public static readonly TimeSpan Retention = TimeSpan.FromDays(3);

    public static void Cleanup(string logsDirectory, DateTimeOffset? now = null, string? activeLogPath = null)
    {
        if (string.IsNullOrWhiteSpace(logsDirectory) || !Directory.Exists(logsDirectory))
        {
            return;
        }

        // The cutoff is now minus 72 hours, converted to UTC so it compares directly with
        // LastWriteTimeUtc and with parsed line timestamps. Passing now in makes runs repeatable.
        var threshold = (now ?? DateTimeOffset.Now).Subtract(Retention).UtcDateTime;
        foreach (var logFile in Directory.EnumerateFiles(logsDirectory, "*.log", SearchOption.TopDirectoryOnly))
        {
            // The active log is skipped here by comparing full paths case-insensitively, because
            // it is still being written and is trimmed line by line below instead.
            if (!string.IsNullOrWhiteSpace(activeLogPath)
                && string.Equals(Path.GetFullPath(logFile), Path.GetFullPath(activeLogPath), StringComparison.OrdinalIgnoreCase))
            {
                continue;
            }

            TryDeleteIfExpired(logFile, threshold);
        }

        TrimActiveLog(activeLogPath, threshold);
    }

    private static void TryDeleteIfExpired(string logFile, DateTime thresholdUtc)
    {
        try
        {
            var info = new FileInfo(logFile);
            if (info.Exists && info.LastWriteTimeUtc < thresholdUtc)
            {
                info.Delete();
            }
        }
        catch
        {
            // Log cleanup must not stop the Windows service.
        }
    }

    private static void TrimActiveLog(string? activeLogPath, DateTime thresholdUtc)
    {
        if (string.IsNullOrWhiteSpace(activeLogPath) || !File.Exists(activeLogPath))
        {
            return;
        }

        try
        {
            var lines = File.ReadAllLines(activeLogPath, Encoding.UTF8);
            var kept = lines.Where(line => ShouldKeepLogLine(line, thresholdUtc)).ToArray();
            // When no line was dropped, the file is left untouched, which avoids a rewrite on
            // every cleanup.
            if (kept.Length == lines.Length)
            {
                return;
            }

            var tempPath = $"{activeLogPath}.{Guid.NewGuid():N}.tmp";
            File.WriteAllLines(tempPath, kept, Encoding.UTF8);
            if (File.Exists(activeLogPath))
            {
                File.Move(tempPath, activeLogPath, true);
            }
            else
            {
                File.Move(tempPath, activeLogPath);
            }
        }
        catch
        {
            // Active log trimming is best effort.
        }
    }

    private static bool ShouldKeepLogLine(string line, DateTime thresholdUtc)
    {
        if (string.IsNullOrWhiteSpace(line))
        {
            return true;
        }

        // Only the first 26 characters, or the whole line if shorter, are parsed as a timestamp.
        // Blank lines and lines that don't parse, such as continuation lines, are kept.
        var start = line.Length < 26 ? line : line[..26];
        return !DateTimeOffset.TryParse(start, out var timestamp) || timestamp.UtcDateTime >= thresholdUtc;
    }
}
