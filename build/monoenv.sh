# Sourced by build/start.sh and build/test.sh: what a Mono run of the suite needs of its user's home and fonts.
# Seeds the registry values that Windows always has and the code reads (Control Panel\International short date;
# Mono matches value names with their case, and the code reads both "sShortDate" and "sshortdate") where missing,
# and gives Mono the build's font mapping (build/fonts.conf).
reg=$HOME/.mono/registry/CurrentUser/"control panel"/international
mkdir -p "$reg"
[ -f "$reg/values.xml" ] || printf '<values>\n</values>\n' > "$reg/values.xml"
for name in sShortDate sshortdate; do
  grep -q "name=\"$name\"" "$reg/values.xml" ||
    sed -i "s|</values>|<value name=\"$name\"\ntype=\"string\">dd/MM/yyyy</value>\n</values>|" "$reg/values.xml"
done
export FONTCONFIG_FILE="$(cd "$(dirname "${BASH_SOURCE[0]}")" && pwd)/fonts.conf"
