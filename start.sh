#!/usr/bin/env bash
# The README's start command: builds, starts the stand-ins with demo data (SQL Server stand-in, DMS store,
# SMTP sink) and then the program under Mono; everything it starts is stopped when the program ends.
# RUN names the folder for the run's data (default .run/); the database and the DMS store are made anew.
set -euo pipefail
cd "$(dirname "$0")"
RUN=${RUN:-$PWD/.run}
dotnet build CALDATOR.slnx -c Release -nologo -v q >/dev/null
source ./stubs/run-env.sh
standins_start "$RUN"
trap standins_stop EXIT
# The program's settings file, with the connection to the SQL Server stand-in; FIRST_START=1 leaves it out, so
# the program starts as on a new machine and asks for the connection. SETTINGS names a settings folder that is
# kept from run to run (a restart on the settings saved before; a settings file already there is used as it is).
[ -z "${SETTINGS:-}" ] || export XDG_CONFIG_HOME=$SETTINGS
cfg="$XDG_CONFIG_HOME/App/CALDATOR/1.0.0"
if [ "${FIRST_START:-0}" != 1 ] && [ ! -f "$cfg/UserConfig.xml" ]; then
  mkdir -p "$cfg"; i=0
  { echo '<?xml version="1.0" standalone="yes"?>'; echo '<DocumentElement>'
    for kv in "MyConnectionString=Data Source=127.0.0.1,$SQL_PORT;Initial Catalog=CALDATOR;User ID=sa;Password=caldator;Persist Security Info=True" \
              LogErrorsOnly=True UniversalViewer= PDFXChangeViewer= SumatraViewer= PDFViewer_ZoomMode=3 vpdfviewer=internal \
              Viewer=docview "IDX_DMS_ERSTELLT=DMS erstellt" "IDX_DMS_ERSTELLT_ZEIT=DMS erstellt (Zeit)"; do
      echo "  <MyConfig><ID>$i</ID><ConfigName>${kv%%=*}</ConfigName><Value>${kv#*=}</Value></MyConfig>"; i=$((i+1))
    done; echo '</DocumentElement>'; } > "$cfg/UserConfig.xml"
fi
app=002_CALDATOR/src/bin/Release/net48/App.exe
if [ -n "${DISPLAY:-}" ]; then mono "$app"; else xvfb-run -a -s "-screen 0 1600x1200x24" mono "$app"; fi
