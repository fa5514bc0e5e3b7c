# Stand-in for the Windows host (sourced by run.sh and test.sh): drive C: is the folder c: under the
# current folder (MONO_IOMAP maps the backslashes), Japanese text is code page 932 as on Japanese
# Windows, the Windows fonts are Debian's IPA fonts, and Xvfb is the display where none exists.
export MONO_IOMAP=all LANG=ja_JP.UTF-8 LC_ALL=ja_JP.UTF-8
export FONTCONFIG_FILE="$(cd "$(dirname "${BASH_SOURCE[0]}")" && pwd)/fonts.conf"
if [ -z "${DISPLAY:-}" ]; then
  for n in $(seq 99 140); do
    [ -e /tmp/.X$n-lock ] && continue
    Xvfb :$n -screen 0 1280x1024x24 >/dev/null 2>&1 &
    export DISPLAY=:$n
    sleep 1
    break
  done
fi
