# Sourced by .ci/run, tests/run and start.sh. With DISPLAY unset it starts a virtual screen (Xvfb)
# with a window manager (openbox, which minimizing needs) and points DISPLAY at it. On any display
# fonts.conf gives the forms' font the metrics they were laid out for (fonts-liberation).
export FONTCONFIG_FILE="$(cd "$(dirname "${BASH_SOURCE[0]}")" && pwd)/fonts.conf"
if [ -z "${DISPLAY:-}" ]; then
  export DISPLAY=:99
  Xvfb :99 -screen 0 1280x800x24 -nolisten tcp >/dev/null 2>&1 &
  sleep 2
  openbox >/dev/null 2>&1 &
  sleep 1
fi
