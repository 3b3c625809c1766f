#!/usr/bin/env bash
# bash run.sh test: installs Mono and Xvfb when missing, builds, starts a private PostgreSQL on
# 127.0.0.1 with a fresh database xcrdchk_test holding the schema, and runs the tests under Xvfb.
# bash run.sh start: builds and opens the screen on the database xcrdchk (made with the schema when
# missing), or on the one that XCRDCHK_DB names.
set -euo pipefail
cd "$(dirname "$0")"
mode=${1:?usage: bash run.sh test|start}
if ! command -v mono >/dev/null || ! command -v xvfb-run >/dev/null; then
	apt-get update -q && DEBIAN_FRONTEND=noninteractive apt-get install -y -q mono-complete xvfb xauth
fi
export PATH=$PATH:/usr/lib/postgresql/15/bin
port=${XCRDCHK_PORT:-55432}
pg=/tmp/xcrdchk-pg
if ! runuser -u postgres -- pg_ctl -D $pg/data status >/dev/null 2>&1; then
	rm -rf $pg && mkdir -p $pg && chown postgres $pg
	runuser -u postgres -- initdb -A trust -U postgres -D $pg/data >/dev/null
	runuser -u postgres -- pg_ctl -D $pg/data -o "-h 127.0.0.1 -p $port -k $pg" -l $pg/log -w start >/dev/null
fi
psql="psql -h 127.0.0.1 -p $port -U postgres -v ON_ERROR_STOP=1 -q"
if [ "$mode" = test ]; then
	$psql -c "DROP DATABASE IF EXISTS xcrdchk_test" -c "CREATE DATABASE xcrdchk_test"
	$psql -d xcrdchk_test -f src/XCIT_FASTCRDCHK.sql
	export XCRDCHK_DB="Host=127.0.0.1;Port=$port;Username=postgres;Database=xcrdchk_test"
	dotnet build tests -c Release -v q -nologo
	xvfb-run -a mono "${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe" tests/bin/Release/net48/XCRDCHK.Tests.dll
else
	if [ -z "${XCRDCHK_DB:-}" ]; then
		if [ -z "$($psql -tAc "SELECT 1 FROM pg_database WHERE datname = 'xcrdchk'")" ]; then
			$psql -c "CREATE DATABASE xcrdchk"
			$psql -d xcrdchk -f src/XCIT_FASTCRDCHK.sql
		fi
		export XCRDCHK_DB="Host=127.0.0.1;Port=$port;Username=postgres;Database=xcrdchk"
	fi
	dotnet build src -c Release -v q -nologo
	if [ -n "${DISPLAY:-}" ]; then mono src/bin/Release/net48/XCRDCHK.exe; else xvfb-run -a mono src/bin/Release/net48/XCRDCHK.exe; fi
fi
