# Starts and stops the stand-ins for a run of the program or of its tests; sourced by start.sh and test.sh
# from the repository's root. standins_start FOLDER [DATA.sql [STORE]]: a fresh SQL Server stand-in database in
# FOLDER (schema, then the data file with {{USER}} and {{DOCS}} filled in; its login is sa / caldator), a copy of
# the DMS store (the demo's), an SMTP sink on 127.0.0.1:25 (the support mail host the code names is pointed here
# by a hosts entry), and the settings the program needs under Mono; STANDIN_RUN names FOLDER (the sink's mails are
# in smtp.log there). standins_stop ends what standins_start began.
standins_start() {
  local run=$1 data=${2:-stubs/SqlServer/demo.sql} store=${3:-stubs/Windream/demo} user=${USER:-$(id -un)} i
  STANDIN_RUN=$run; export STANDIN_RUN
  rm -rf "$run" && mkdir -p "$run"
  cp -r "$store" "$run/dms"
  export DMS_STORE="$run/dms" MONO_IOMAP=all LANG=de_DE.UTF-8 SQL_PORT=${SQL_PORT:-1433}
  export XDG_CONFIG_HOME="$run/config" XDG_DATA_HOME="$run/data"
  grep -q 'mail\.nordwerk\.example' /etc/hosts 2>/dev/null || echo '127.0.0.1 mail.nordwerk.example' >> /etc/hosts
  sed -e "s|{{USER}}|$user|g; s|{{DOCS}}|$DMS_STORE/docs|g" "$data" > "$run/data.sql"
  dotnet stubs/SqlServer/bin/Release/net10.0/SqlServerStandIn.dll --port "$SQL_PORT" --db "$run/CALDATOR.db" \
    --schema 001_CALDATOR/src/Schema/CALDATOR.sql --data "$run/data.sql" --user sa --password caldator > "$run/sql.log" 2>&1 &
  STANDIN_PIDS="$!"
  python3 -m smtpd -n -c DebuggingServer 127.0.0.1:25 > "$run/smtp.log" 2>&1 &
  STANDIN_PIDS="$STANDIN_PIDS $!"
  for i in $(seq 1 100); do grep -q 'stand-in on' "$run/sql.log" && return 0; sleep 0.1; done
  cat "$run/sql.log"; standins_stop; return 1
}
standins_stop() {
  kill $STANDIN_PIDS 2>/dev/null || true
}
