# Sourced by ./run and tests/run: builds the winmm stand-in and sets what the program needs from
# stubs/ under Mono. Without a DISPLAY it starts Xvfb and Openbox (stubs/openbox.xml) on :99.
stubs="$(cd "$(dirname "${BASH_SOURCE[0]}")" && pwd)"
gcc -shared -fPIC -o "$stubs/libwinmm.so" "$stubs/winmm.c"
export LD_LIBRARY_PATH="$stubs${LD_LIBRARY_PATH:+:$LD_LIBRARY_PATH}"
export ALSA_CONFIG_PATH="$stubs/asound.conf"
export MONO_IOMAP=all
if [ -z "${DISPLAY:-}" ]; then
    export DISPLAY=:99
    Xvfb :99 -screen 0 1024x768x24 >/dev/null 2>&1 &
    sleep 2
    openbox --config-file "$stubs/openbox.xml" >/dev/null 2>&1 &
    sleep 1
fi
