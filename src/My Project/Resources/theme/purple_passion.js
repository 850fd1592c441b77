// Theme 'purple-passion' for ECharts: a plain palette.
echarts.registerTheme('purple-passion', {color: ['#9b8bba', '#e098c7', '#8fd3e8', '#71669e', '#cc70af', '#7cb4cc']});
