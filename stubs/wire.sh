# The wire to the gateway stand-in, sourced by tests/run and stubs/start (bash).
# wire_build: builds the modem-line shim (stubs/ttyshim.c, gcc) and the stand-in (stubs/device)
#   into run/ (not tracked).
# wire_start LINK MODE SLAVE: a socat pair of pseudo-terminals, the program's end linked as LINK
#   (e.g. /dev/ttyUSB9), the stand-in answering on the other end in MODE (rtu|ascii) at SLAVE;
#   its output (one line per request) goes to run/device-<name of LINK>.log.
# wire_stop: stops what wire_start started and removes the links.
# DEVICE_VALUES (a values file) and DEVICE_LEARN_MS (how long a learn takes) are passed on.

WIRE_ROOT=$(cd "$(dirname "${BASH_SOURCE[0]}")/.." && pwd)
RUN="$WIRE_ROOT/run"
SHIM="$RUN/ttyshim.so"
DEVICE_EXE="$RUN/art/bin/Device/debug/Device.exe"
WIRE_PIDS=()
WIRE_LINKS=()

wire_build() {
  mkdir -p "$RUN"
  if [ ! -f "$SHIM" ] || [ "$WIRE_ROOT/stubs/ttyshim.c" -nt "$SHIM" ]; then
    gcc -shared -fPIC -O2 -Wall -o "$SHIM.tmp" "$WIRE_ROOT/stubs/ttyshim.c" -ldl
    mv -f "$SHIM.tmp" "$SHIM"
  fi
  if ! dotnet build "$WIRE_ROOT/stubs/device/Device.vbproj" --artifacts-path "$RUN/art" -nologo \
       >"$RUN/device-build.log" 2>&1; then
    cat "$RUN/device-build.log" >&2
    return 1
  fi
}

wire_start() {
  local link=$1 mode=$2 slave=$3
  local name; name=$(basename "$link")
  local end="$RUN/$name.device" log="$RUN/device-$name.log"
  if [ -e "$link" ] && ! [ -L "$link" ]; then echo "wire: $link exists and is no link" >&2; return 1; fi
  rm -f "$link" "$end"
  socat pty,raw,echo=0,link="$link" pty,raw,echo=0,link="$end" &
  WIRE_PIDS+=($!)
  WIRE_LINKS+=("$link" "$end")
  local i
  for i in $(seq 50); do [ -e "$link" ] && [ -e "$end" ] && break; sleep 0.1; done
  if ! [ -e "$link" ] || ! [ -e "$end" ]; then echo "wire: socat made no $link" >&2; return 1; fi
  LD_PRELOAD="$SHIM" mono "$DEVICE_EXE" "$end" "$slave" "$mode" "${DEVICE_VALUES:-}" "${DEVICE_LEARN_MS:-}" \
    >"$log" 2>&1 &
  WIRE_PIDS+=($!)
  for i in $(seq 200); do grep -q '^device: slave' "$log" 2>/dev/null && break; sleep 0.1; done
  if ! grep -q '^device: slave' "$log"; then echo "wire: the stand-in did not start:" >&2; cat "$log" >&2; return 1; fi
  echo "wire: $link ($mode, slave $slave), stand-in output in $log"
}

wire_stop() {
  local i
  for ((i = ${#WIRE_PIDS[@]} - 1; i >= 0; i--)); do kill "${WIRE_PIDS[i]}" 2>/dev/null || true; done
  for i in "${WIRE_PIDS[@]}"; do wait "$i" 2>/dev/null || true; done
  if [ ${#WIRE_LINKS[@]} -gt 0 ]; then rm -f "${WIRE_LINKS[@]}"; fi
  WIRE_PIDS=()
  WIRE_LINKS=()
}
