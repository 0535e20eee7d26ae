#!/usr/bin/env bash
# Stand-in for the program's Windows installer, which is not in the source. It does the installer's
# part on this machine: the helper programs beside the exe (links to Debian's ffmpeg, pdftohtml and
# LibreOffice's program folder), the registry values Language and UNO_PATH (Mono keeps
# HKEY_LOCAL_MACHINE as files), and the presets file in the user's documents folder.
# Usage: installer.sh APP_PATH [LANGUAGE_CODE]   (LANGUAGE_CODE: en, ch, fr, de, jp, ru or es)
# APP_PATH is the exe's folder as the program's App_Path() gives it, normally with a trailing "/".
set -e
app="$1"
language="${2:-en}"
registry=/etc/mono/registry/LocalMachine

mkdir -p "${app}Lib/FFmpeg" "${app}Lib/pdftohtml" "${app}Lib/Gooffice"
# The program hands its helper programs Windows paths (dir\name.mp3); each wrapper turns the
# backslashes into slashes and runs Debian's program.
wrap() {
  rm -f "$1"
  cat > "$1" <<EOF
#!/usr/bin/env bash
args=(); for a in "\$@"; do args+=("\${a//\\\\//}"); done
exec $2 "\${args[@]}"
EOF
  chmod +x "$1"
}
wrap "${app}Lib/FFmpeg/ffmpeg.exe" "$(command -v ffmpeg)"
wrap "${app}Lib/pdftohtml/pdftohtml.exe" "$(command -v pdftohtml)"
ln -sfn /usr/lib/libreoffice/program "${app}Lib/Gooffice/program"

# set_value KEY_PATH NAME VALUE: writes one string value, keeping the key's other values.
set_value() {
  local file="$registry/$1/values.xml"
  mkdir -p "$(dirname "$file")"
  [ -f "$file" ] || echo '<values>' > "$file"
  perl -0pi -e "s{<values\\s*/>}{<values>}; s{<value name=\"$2\"\\s+type=\"string\">[^<]*</value>\\s*}{}; s{</values>\\s*}{}" "$file"
  printf '<value name="%s" type="string">%s</value>\n</values>\n' "$2" "$3" >> "$file"
}
set_value "software/ixteto/bullshit converter/v2.1" Language "$language"
# The program checks that UNO_PATH equals its sofficedirectoryPath, App_Path() & "Lib\Gooffice\program".
set_value "system/currentcontrolset/control/session manager/environment" UNO_PATH "${app}Lib\\Gooffice\\program"

presets="$HOME/Ixteto/BullsHit Converter/V2.1"
mkdir -p "$presets"
[ -f "$presets/Presets.xml" ] || cp "$app/Presets.xml" "$presets/Presets.xml"
[ -f "$presets/PresetsOriginal.xml" ] || cp "$app/Presets.xml" "$presets/PresetsOriginal.xml"
