#!/usr/bin/env bash
# Builds every project that is in the build (the README lists what is left out and why).
set -euo pipefail
cd "$(dirname "$0")"
PROJECTS=(
  # one line per project; each part adds its own when it compiles
  001_DbMigrationMigrations/src/DbMigration.csproj
  004_ExcelToSQL/src/ExcelToSQL.csproj
  002_Sendmail/src/Sendmail.vbproj
  005_GalteLinCore/src/GalteLin.Core.csproj
  008_gallaroServices/src/gallaro.Services.csproj
  006_gallaro/src/gallaro.csproj
  examples/GalteLinCore.Example/GalteLinCore.Example.csproj
  examples/PermissionCatalog.Example/PermissionCatalog.Example.csproj
  examples/DbProcesses.Example/DbProcesses.Example.csproj
  stubs/sqlserver/SqlServerStandIn.csproj
  stubs/Guna/Guna.vbproj
  stubs/DotNetBar/DotNetBar.vbproj
  stubs/ZeroMQ/ZeroMQ.vbproj
  stubs/fiscal/fiscal.vbproj
  stubs/FastReport/FastReport.vbproj
  003_WeldaRio/src/WeldaRio.vbproj
  stubs/DevExpress/DevExpress.vbproj
  stubs/DevExpress.XtraGrid/DevExpress.XtraGrid.vbproj
  007_DorbeNia/src/DorbeNia.vbproj
)
for p in "${PROJECTS[@]}"; do
  echo "== build $p"
  dotnet build "$p" -c Release -nologo -v quiet -clp:ErrorsOnly
done
