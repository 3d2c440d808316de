#!/usr/bin/env bash
# Builds the program and its stand-ins, starts what they need (the hosts entry for sql.example,
# PostgreSQL, the SQL Server stand-in, a display where there is none), then runs the tests
# (bash run.sh test) or the program (bash run.sh start).
set -euo pipefail
cd "$(dirname "$0")"
here=$PWD

# Debian's packages: Mono, a display with a window manager, PostgreSQL, xcalc and a Chinese font.
if ! command -v mono xvfb-run openbox xcalc >/dev/null || ! compgen -G "/usr/lib/postgresql/*/bin/initdb" >/dev/null; then
  apt-get update -qq
  DEBIAN_FRONTEND=noninteractive apt-get install -y -qq --no-upgrade mono-complete libgdiplus \
    xvfb xauth openbox x11-apps postgresql fonts-droid-fallback >/dev/null
fi

# The setting that points the program's SQL Server, sql.example, at this machine.
grep -q "sql\.example" /etc/hosts || echo "127.0.0.1 sql.example" >> /etc/hosts

# PostgreSQL: a cluster of the SQL Server stand-in's own, reached only by its socket in $pg (a new
# folder for the tests, a lasting one for the program), so that no other cluster's state can stop it.
pgbin=$(ls -d /usr/lib/postgresql/*/bin | sort -V | tail -1)
pg=/var/lib/postgresql/selrario
[ "${1:-test}" = test ] && pg=$(mktemp -d /tmp/selrario-pg.XXXXXX)
mkdir -p "$pg" && chown postgres "$pg"
as_postgres() { runuser -u postgres -- "$@"; }
[ -f "$pg/data/PG_VERSION" ] || as_postgres "$pgbin/initdb" -A trust -U selrario -D "$pg/data" >/dev/null
# At the end, what this run started stops again, and the tests' folder goes.
started= stand_in=
trap '[ -z "$stand_in" ] || kill $stand_in 2>/dev/null
  [ -z "$started" ] || as_postgres "$pgbin/pg_ctl" -D "$pg/data" -m fast stop >/dev/null
  [[ "$pg" != /tmp/* ]] || rm -rf "$pg"' EXIT
if ! pg_isready -q -h "$pg"; then
  as_postgres "$pgbin/pg_ctl" -D "$pg/data" -l "$pg/log" -o "-k $pg -c listen_addresses=''" -w start >/dev/null
  started=yes
fi
"$pgbin/createdb" -h "$pg" -U selrario selrario 2>/dev/null || true

for project in stubs/SqlServer stubs/iexplore stubs/calc src tests; do
  dotnet build -nologo -v q "$project" >/dev/null || dotnet build -nologo -v q "$project"
done

# The SQL Server stand-in on 127.0.0.1:1433, unless one is running already.
if ! (exec 3<>/dev/tcp/127.0.0.1/1433) 2>/dev/null; then
  dotnet stubs/SqlServer/bin/Debug/net10.0/SqlServer.dll src/db/schema.sql \
    "Host=$pg;Username=selrario;Database=selrario" >/tmp/sqlserver-stand-in.log 2>&1 &
  stand_in=$!
  for _ in $(seq 60); do (exec 3<>/dev/tcp/127.0.0.1/1433) 2>/dev/null && break; sleep 0.5; done
fi

# iexplore.exe and calc: the host programs' stand-ins.
export PATH="$here/stubs/path:$PATH"
display() {
  if [ -n "${DISPLAY:-}" ]; then "$@"
  else xvfb-run -a -s "-screen 0 1280x1024x24" sh -c 'openbox >/dev/null 2>&1 & sleep 1; "$@"' display "$@"; fi
}

case "${1:-test}" in
  test)
    cd tests/bin/Debug/net48
    display timeout 30m mono --debug "$(dotnet nuget locals global-packages -l | sed 's/^global-packages: //')nunit.consolerunner/3.16.3/tools/nunit3-console.exe" \
      selrario.Tests.dll --inprocess --noheader "${@:2}" ;;
  start)
    cd src/bin/Debug/net48
    display mono selrario.exe ;;
esac
