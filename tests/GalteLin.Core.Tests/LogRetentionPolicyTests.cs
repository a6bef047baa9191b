/*
 * Tests log retention cleanup on a temporary folder. Files ending in .log are deleted once their
 * write time is old enough. The active log named by the caller is kept, but its expired
 * timestamped lines are trimmed away. A missing or empty folder path is ignored without error.
 */
namespace GalteLin.Core.Tests;

// Log retention.
public class LogRetentionPolicyTests : IDisposable
{
    private readonly string _logs = Directory.CreateTempSubdirectory("galtelin-logs").FullName;

    public void Dispose() => Directory.Delete(_logs, true);

    [Fact]
    public void Cleanup_deletes_old_logs_and_trims_the_active_one()
    {
        var now = DateTimeOffset.Now;
        var old = Path.Combine(_logs, "old.log");
        var recent = Path.Combine(_logs, "recent.log");
        var other = Path.Combine(_logs, "old.txt");
        foreach (var file in new[] { old, recent, other }) File.WriteAllText(file, "x");
        File.SetLastWriteTimeUtc(old, now.AddDays(-4).UtcDateTime);
        File.SetLastWriteTimeUtc(other, now.AddDays(-4).UtcDateTime);
        File.SetLastWriteTimeUtc(recent, now.AddDays(-2).UtcDateTime);
        var active = Path.Combine(_logs, "service.log");
        // Builds a line that starts with a local timestamp in the format cleanup reads. For
        // example, Line(5, "expired") gives a timestamp five days before now, followed by the
        // text.
        string Line(double days, string text) => now.AddDays(-days).ToString("yyyy-MM-dd HH:mm:ss.ffffff") + " " + text;
        // The continuation and blank lines carry no timestamp of their own, so the expected result
        // shows they are kept even though they follow an expired line.
        File.WriteAllLines(active, [Line(5, "expired"), "   at continuation", "", Line(1, "kept")]);
        // The active log's file time is made ten days old, far older than the deleted file, to
        // show that the active file is never removed by age.
        File.SetLastWriteTimeUtc(active, now.AddDays(-10).UtcDateTime);

        LogRetentionPolicy.Cleanup(_logs, now, active);

        // A four-day-old .log file is deleted while a two-day-old one stays, so the cutoff lies
        // between those ages; the four-day-old .txt file also stays, because only .log files are
        // considered.
        Assert.False(File.Exists(old));
        Assert.True(File.Exists(recent));
        Assert.True(File.Exists(other));
        Assert.Equal(["   at continuation", "", Line(1, "kept")], File.ReadAllLines(active));
    }

    [Fact]
    public void Cleanup_ignores_a_missing_folder()
    {
        // Neither a folder that does not exist nor an empty path may throw; this single-argument
        // form takes no time or active file.
        LogRetentionPolicy.Cleanup(Path.Combine(_logs, "none"));
        LogRetentionPolicy.Cleanup(string.Empty);
    }
}
