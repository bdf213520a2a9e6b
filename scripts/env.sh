# Shared by start.sh and .ci/run: points the program's server names at this machine and
# starts/stops the SQL Server stand-in (stubs/SqlServer) with db/.
ROOT="$(cd "$(dirname "${BASH_SOURCE[0]}")/.." && pwd)"
SQL_EXE="$ROOT/stubs/SqlServer/bin/Debug/SqlServerStandIn.exe"
SQL_PORT="${SQL_PORT:-1433}"
DATA_DIR="${DATA_DIR:-$ROOT/.data}"

# Every server name the code names reaches the stand-in on 127.0.0.1 through /etc/hosts.
add_hosts() {
  local names="CSMA CSMB CSMI CSMN CSMS CSMW"
  for i in 1 2 3 4 5 6; do names="$names branch-db$i.example branchdb$i.example branch$i.example"; done
  for s in a b i n s w; do names="$names dbsrv-$s.example"; done
  for i in 1 2 3 4; do names="$names sqlsrv$i.example"; done
  grep -q "# JALTETRA stand-in" /etc/hosts 2>/dev/null || echo "127.0.0.1 $names # JALTETRA stand-in" >> /etc/hosts
}

start_sql() {
  mkdir -p "$DATA_DIR"
  mono "$SQL_EXE" --port "$SQL_PORT" --data "$DATA_DIR" --db "$ROOT/db" > "$DATA_DIR/sqlserver.log" 2>&1 &
  SQL_PID=$!
  for _ in $(seq 1 100); do
    grep -q "listening" "$DATA_DIR/sqlserver.log" 2>/dev/null && return 0
    kill -0 $SQL_PID 2>/dev/null || break
    sleep 0.2
  done
  echo "SQL Server stand-in did not start:"; cat "$DATA_DIR/sqlserver.log"; return 1
}

stop_sql() {
  if [ -n "$SQL_PID" ]; then kill $SQL_PID 2>/dev/null || true; wait $SQL_PID 2>/dev/null || true; SQL_PID=; fi
}

# The office's Windows time zone (UTC+7, "SE Asia Standard Time"), which CSP32_OFFLINE asks for:
# a one-zone TZif file with that name, given to the program through TZ.
office_tz() {
  mkdir -p "$DATA_DIR"
  python3 - "$DATA_DIR/office.tzif" <<'PY'
import struct, sys
abbr = b"SE Asia Standard Time\0"
open(sys.argv[1], "wb").write(b"TZif" + bytes(16) + struct.pack(">6l", 0, 0, 0, 0, 1, len(abbr)) + struct.pack(">lBB", 25200, 0, 0) + abbr)
PY
  export TZ="$DATA_DIR/office.tzif"
}
