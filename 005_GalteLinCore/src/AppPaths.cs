/*
 * Derives every hosting path from one root folder. By default that root is a GalteLin
 * folder under the machine-wide application data directory, and the second constructor accepts
 * another root. The paths are computed once and never checked, so EnsureDirectories must run
 * before anything writes logs, status or agent files.
 */
namespace GalteLin.Core;

public sealed class AppPaths
{
    public string ProgramDataDirectory { get; }
    public string LogsDirectory { get; }
    public string TunnelAgentDirectory { get; }
    public string TunnelAgentExe { get; }
    public string ConfigFile { get; }
    public string StatusFile { get; }
    public string ServiceLogFile { get; }

    public AppPaths()
        : this(Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData), "GalteLin"))
    {
    }

    public AppPaths(string programDataDirectory)
    {
        ProgramDataDirectory = programDataDirectory;
        LogsDirectory = Path.Combine(programDataDirectory, "logs");
        TunnelAgentDirectory = Path.Combine(programDataDirectory, "token-agent");
        TunnelAgentExe = Path.Combine(TunnelAgentDirectory, "selviro-token-agent.exe");
        ConfigFile = Path.Combine(programDataDirectory, "hosting-settings.json");
        StatusFile = Path.Combine(programDataDirectory, "service-status.json");
        ServiceLogFile = Path.Combine(LogsDirectory, "service.log");
    }

    /// <summary>
    /// CreateDirectory does nothing for folders that already exist, so this can run on every start.
    /// </summary>
    public void EnsureDirectories()
    {
        Directory.CreateDirectory(ProgramDataDirectory);
        Directory.CreateDirectory(LogsDirectory);
        Directory.CreateDirectory(TunnelAgentDirectory);
    }
}
