// Theme 'essos' for ECharts: a plain palette.
echarts.registerTheme('essos', {color: ['#893448', '#d95850', '#eb8146', '#ffb248', '#f2d643', '#ebdba4']});
